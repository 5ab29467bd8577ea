/*
 * Wraps a COM property collection that can be enumerated, extended with a new named property, and
 * updated through the COM object.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[ComImport, Guid("FB3FD53A-61FE-4285-8FF1-7C56FED8C683"), ClassInterface(ClassInterfaceType.None)]
	public class PDMWPropertiesClass : IPDMWProperties, PDMWProperties, IEnumerable
	{
		/// <summary>
		/// DispId -4 is the COM new-enumerator slot; the marshaler wraps the IEnumVARIANT result as
		/// IEnumerator.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();

		/// <summary>
		/// Returns an int result code from the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public virtual extern int Update();

		/// <summary>
		/// Returns the created property as a COM interface wrapped as PDMWProperty.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern PDMWProperty Add([In, MarshalAs(UnmanagedType.BStr)] string Name);
	}
}
