/*
 * Wraps a COM group object with two extern methods that add or remove a user by name. Both return
 * void, so a failure can come back only as an exception from the COM call.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[ComImport, Guid("870611A6-2FA4-4E19-9F3B-B2E33325206B"), ClassInterface(ClassInterfaceType.None)]
	public class PDMWGroupClass : IPDMWGroup, PDMWGroup
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public virtual extern void AddUser([In, MarshalAs(UnmanagedType.BStr)] string userName);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		public virtual extern void RemoveUser([In, MarshalAs(UnmanagedType.BStr)] string userName);
	}
}
