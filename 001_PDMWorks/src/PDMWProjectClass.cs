/*
 * Wraps a COM project object whose extern members read and set the parent, create a sub-project,
 * and set a user's permission level by name.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[ComImport, Guid("E70DA851-559B-4552-BAD1-8D9D423F88DF"), ClassInterface(ClassInterfaceType.None)]
	public class PDMWProjectClass : IPDMWProject, PDMWProject
	{
		/// <summary>
		/// Parent is exposed as separate get_Parent and set_Parent methods sharing DispId 6,
		/// because the getter returns a project object while the setter takes a BSTR, and a single
		/// C# property cannot have two types.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(6)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern PDMWProject get_Parent();

		[MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(6)]
		public virtual extern void set_Parent([In, MarshalAs(UnmanagedType.BStr)] string r_pProjects);

		/// <summary>
		/// The new sub-project comes back as a COM interface and is wrapped as a PDMWProject.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern PDMWProject CreateSubProject([In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.BStr)] string Description);

		/// <summary>
		/// Reports success as a bool rather than the int result codes used elsewhere.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
		public virtual extern bool SetUserPermissions([In, MarshalAs(UnmanagedType.BStr)] string Name, [In] PDMWPermission permissions);
	}
}
