/*
 * Wraps a COM documents collection so it can be enumerated with foreach; the class adds no state
 * or logic beyond the extern enumerator.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[ComImport, Guid("F23B0975-0BB8-4DC8-934B-4C896F537EB0"), ClassInterface(ClassInterfaceType.None)]
	public class PDMWDocumentsClass : IPDMWDocuments, PDMWDocuments, IEnumerable
	{
		/// <summary>
		/// DispId -4 is the COM new-enumerator slot, and the marshaler adapts the returned
		/// IEnumVARIANT to IEnumerator.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
	}
}
