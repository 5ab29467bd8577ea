/*
 * Wraps a COM search-criteria list that is built with AddCriteria, read back or removed by index,
 * and saved to or loaded from a file. All work happens in the COM object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[ComImport, ClassInterface(ClassInterfaceType.None), Guid("F9FBC1BF-5711-4949-9DB9-0723E6E0524A")]
	public class PDMWSearchCriteriaClass : IPDMWSearchCriteria, PDMWSearchCriteria
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
		public virtual extern bool LoadFromFile([In, MarshalAs(UnmanagedType.BStr)] string filename);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		public virtual extern bool SaveToFile([In, MarshalAs(UnmanagedType.BStr)] string filename);

		/// <summary>
		/// Each criterion combines an and/or joiner, a property kind and name, a condition and a
		/// value string. The bool result reports whether the COM object accepted it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public virtual extern bool AddCriteria([In] PDMWAndOr andOr, [In] PDMWPropertyType propertyType, [In, MarshalAs(UnmanagedType.BStr)] string propertyName, [In] PDMWConditionType condition, [In, MarshalAs(UnmanagedType.BStr)] string Value);

		/// <summary>
		/// Takes a plain int index that is not range-checked on the .NET side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		public virtual extern void RemoveCriteria([In] int Index);

		/// <summary>
		/// Returns through out parameters the same five fields that AddCriteria takes, plus a bool
		/// result. The out strings arrive as BSTRs and are converted to .NET strings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
		public virtual extern bool GetCriteria([In] int Index, out PDMWAndOr andOr, out PDMWPropertyType propertyType, [MarshalAs(UnmanagedType.BStr)] out string propertyName, out PDMWConditionType condition, [MarshalAs(UnmanagedType.BStr)] out string Value);
	}
}
