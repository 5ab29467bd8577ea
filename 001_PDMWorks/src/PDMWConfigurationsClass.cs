/*
 * Wraps a COM configurations collection so .NET code can walk it with foreach; the class has no
 * body, as its only member is extern and bound to the COM object.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[ComImport, Guid("5B0BB747-7EAE-493A-B570-AC1DE7DE7AB6"), ClassInterface(ClassInterfaceType.None)]
	public class PDMWConfigurationsClass : IPDMWConfigurations, PDMWConfigurations, IEnumerable
	{
		/// <summary>
		/// DispId -4 is the standard COM new-enumerator slot; the custom marshaler wraps the
		/// returned IEnumVARIANT as a .NET IEnumerator.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
	}
}
