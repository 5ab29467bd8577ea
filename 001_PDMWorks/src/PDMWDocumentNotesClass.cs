/*
 * Wraps a COM document-notes collection for foreach enumeration; its one extern member hands back
 * the COM enumerator, and nothing is stored on the .NET side.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[ComImport, Guid("2453EF40-3464-45C1-8FBF-C078052F5DDA"), ClassInterface(ClassInterfaceType.None)]
	public class PDMWDocumentNotesClass : IPDMWDocumentNotes, PDMWDocumentNotes, IEnumerable
	{
		/// <summary>
		/// DispId -4 marks the COM new-enumerator member, and the custom marshaler turns the
		/// IEnumVARIANT it returns into a .NET IEnumerator.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
	}
}
