/*
 * Declares a dual COM interface that the runtime implements and marshals. Access is offered both
 * as IDispatch pointers and as typed ModelDoc2 and Component2 pointers. Selections are read and
 * written only through the I-prefixed members, which take int counts. RefPlaneFeatureData shares
 * the GUID and links to RefPlaneFeatureDataClass, so new creates one.
 */
namespace LanroLio
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The members that RefPlaneFeatureDataClass implements, with its DispIds, marshalling and order.
    /// </summary>
    [Guid("E81C8EA2-2849-443B-87C8-04DB73AD7ADC"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), ComImport]
    public interface IRefPlaneFeatureData
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        bool AccessSelections([In, MarshalAs(UnmanagedType.IDispatch)] object TopDoc, [In, MarshalAs(UnmanagedType.IDispatch)] object Component);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        bool IAccessSelections([In, MarshalAs(UnmanagedType.Interface)] ModelDoc2 TopDoc, [In, MarshalAs(UnmanagedType.Interface)] Component2 Component);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        void ReleaseSelectionAccess();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        int GetSelectionsCount();
        /// <summary>
        /// As declared, one IDispatch reference comes back whatever Count is.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(12)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object IGetSelections([In] int Count);
        /// <summary>
        /// This returns nothing, unlike ISetSelections in IRefAxisFeatureData, so a failure shows
        /// only as an exception raised from a failing HRESULT. Entities is [In] ref, so nothing is
        /// copied back to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(13)]
        void ISetSelections([In] int Count, [In, MarshalAs(UnmanagedType.IDispatch)] ref object Entities);
    }

    [Guid("E81C8EA2-2849-443B-87C8-04DB73AD7ADC"), CoClass(typeof(RefPlaneFeatureDataClass)), ComImport]
    public interface RefPlaneFeatureData : IRefPlaneFeatureData
    {
    }
}
