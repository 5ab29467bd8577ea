/*
 * Wraps a COM document object so .NET code can read its metadata and run operations such as
 * saving, notes, ownership, status, project and revision changes. Every member is extern with
 * InternalCall, so each call goes through the runtime to the COM object, matched by its DispId,
 * and no state is kept on the .NET side. Strings cross in both directions as BSTRs. Most
 * operations return an int result code from the COM side that this class does not interpret.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[ComImport, ClassInterface(ClassInterfaceType.None), Guid("7155581A-15F0-4C40-BC9B-5EDAEE3DA55C")]
	public class PDMWDocumentClass : IPDMWDocument, PDMWDocument
	{
		[DispId(1)]
		public virtual extern string Project { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: MarshalAs(UnmanagedType.BStr)] get; }

		[DispId(2)]
		public virtual extern string Name { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [return: MarshalAs(UnmanagedType.BStr)] get; }

		[DispId(3)]
		public virtual extern string Revision { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] [return: MarshalAs(UnmanagedType.BStr)] get; }

		[DispId(4)]
		public virtual extern string Owner { [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [return: MarshalAs(UnmanagedType.BStr)] get; }

		/// <summary>
		/// DateModified comes back as a DateTime, so no BSTR marshaling applies to it, unlike the
		/// other read-only properties.
		/// </summary>
		[DispId(5)]
		public virtual extern DateTime DateModified { [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] get; }

		[DispId(6)]
		public virtual extern string Description { [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] [return: MarshalAs(UnmanagedType.BStr)] get; }

		[DispId(7)]
		public virtual extern string Number { [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] [return: MarshalAs(UnmanagedType.BStr)] get; }

		/// <summary>
		/// The DispIds run 9, 17 to 22, 26 to 28 and 32, and each must match the COM object's
		/// dispatch table, so they cannot be renumbered. An omitted saveDir is sent as an empty
		/// BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
		public virtual extern int Save([In, MarshalAs(UnmanagedType.BStr)] string saveDir = "");

		[MethodImpl(MethodImplOptions.InternalCall), DispId(17)]
		public virtual extern int AddNote([In, MarshalAs(UnmanagedType.BStr)] string action, [In, MarshalAs(UnmanagedType.BStr)] string note);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(18)]
		public virtual extern int SaveEmbeddedEDW([In, MarshalAs(UnmanagedType.BStr)] string saveFileName);

		/// <summary>
		/// Returns the embedded EDW data as a Base64 string in memory, where SaveEmbeddedEDW writes
		/// it to a named file instead.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(19)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetEmbeddedEDWAsBase64();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(20)]
		public virtual extern int TakeOwnership();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(21)]
		public virtual extern int ChangeStatus([In, MarshalAs(UnmanagedType.BStr)] string i_bstrStatus);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(22)]
		public virtual extern int ReleaseOwnership();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(26)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetStatus();

		/// <summary>
		/// ChangeProject returns void rather than a result code, so a failure can reach the caller
		/// only as an exception raised from the failing HRESULT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(27)]
		public virtual extern void ChangeProject([In, MarshalAs(UnmanagedType.BStr)] string project, [In] bool bSelectedItem, [In] PDMWChildrenType i_childrenType, [In] bool bIgnoreLinks);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(28)]
		public virtual extern int ChangeOwner([In, MarshalAs(UnmanagedType.BStr)] string Owner);

		/// <summary>
		/// The new revision and its note are passed together in one call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(32)]
		public virtual extern int BumpRevision([In, MarshalAs(UnmanagedType.BStr)] string i_cstrNewRev, [In, MarshalAs(UnmanagedType.BStr)] string i_cstrNote);
	}
}
