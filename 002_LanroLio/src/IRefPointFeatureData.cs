/*
 * Declares a dual COM interface that the runtime implements and marshals. Its shape matches
 * IRefPlaneFeatureData: access is offered in IDispatch and typed forms, and selections are read
 * and written through the I-prefixed members. RefPointFeatureData shares the GUID and links to
 * RefPointFeatureDataClass.
 */
namespace LanroLio
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The members that RefPointFeatureDataClass implements, with its DispIds, marshalling and order.
    /// </summary>
    [Guid("9D7C7109-A1D6-4CE6-B0F2-E897F1167077"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), ComImport]
    public interface IRefPointFeatureData
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        bool AccessSelections([In, MarshalAs(UnmanagedType.IDispatch)] object TopDoc, [In, MarshalAs(UnmanagedType.IDispatch)] object Component);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        bool IAccessSelections([In, MarshalAs(UnmanagedType.Interface)] ModelDoc2 TopDoc, [In, MarshalAs(UnmanagedType.Interface)] Component2 Component);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        void ReleaseSelectionAccess();
        /// <summary>
        /// These three use DispIds 8 to 10, while the same-named members of IRefPlaneFeatureData
        /// use 11 to 13. A late-bound caller cannot reuse numbers across the two interfaces.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        int GetSelectionsCount();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(9)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object IGetSelections([In] int Count);
        /// <summary>
        /// Entities is [In] ref: it goes by reference, but the server's changes are not copied
        /// back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(10)]
        void ISetSelections([In] int Count, [In, MarshalAs(UnmanagedType.IDispatch)] ref object Entities);
    }

    [Guid("9D7C7109-A1D6-4CE6-B0F2-E897F1167077"), CoClass(typeof(RefPointFeatureDataClass)), ComImport]
    public interface RefPointFeatureData : IRefPointFeatureData
    {
    }
}
