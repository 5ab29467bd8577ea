/*
 * Wraps a COM groups collection for foreach enumeration; the single extern member delegates
 * entirely to the COM object.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[ComImport, ClassInterface(ClassInterfaceType.None), Guid("C5BD6E48-D62F-4DA7-A8B4-D20C011F4E4F")]
	public class PDMWGroupsClass : IPDMWGroups, PDMWGroups, IEnumerable
	{
		/// <summary>
		/// DispId -4 is the COM new-enumerator slot, and the marshaler presents the IEnumVARIANT
		/// result as a .NET IEnumerator.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
	}
}
