/*
 * Wraps a COM links collection so it can be enumerated with foreach; the class keeps no state of
 * its own.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[ComImport, Guid("2714C8E6-1027-4B36-8336-FD09C7F3246C"), ClassInterface(ClassInterfaceType.None)]
	public class PDMWLinksClass : IPDMWLinks, PDMWLinks, IEnumerable
	{
		/// <summary>
		/// DispId -4 is the COM new-enumerator slot; the custom marshaler adapts the IEnumVARIANT
		/// result to IEnumerator.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
	}
}
