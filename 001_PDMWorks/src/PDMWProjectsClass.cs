/*
 * Wraps a COM projects collection for foreach enumeration; all behaviour lives in the COM object
 * behind the extern enumerator.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[ComImport, Guid("014DAA65-2670-4C65-A3A5-4863F3E70684"), ClassInterface(ClassInterfaceType.None)]
	public class PDMWProjectsClass : IPDMWProjects, PDMWProjects, IEnumerable
	{
		/// <summary>
		/// DispId -4 is the COM new-enumerator slot, and the marshaler converts the returned
		/// IEnumVARIANT into IEnumerator.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
	}
}
