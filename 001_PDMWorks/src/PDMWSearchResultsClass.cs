/*
 * Wraps a COM search-results collection so matches can be walked with foreach; the class holds
 * nothing beyond the extern enumerator.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[ComImport, Guid("2F4CD81E-5397-4255-BC0A-204770CA17DB"), ClassInterface(ClassInterfaceType.None)]
	public class PDMWSearchResultsClass : IPDMWSearchResults, PDMWSearchResults, IEnumerable
	{
		/// <summary>
		/// DispId -4 is the COM new-enumerator slot, and the custom marshaler adapts the returned
		/// IEnumVARIANT to a .NET IEnumerator.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
	}
}
