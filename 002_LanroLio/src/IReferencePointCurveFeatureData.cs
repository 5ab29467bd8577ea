/*
 * Declares a dual COM interface that the runtime implements and marshals. Its points are read and
 * written either as VARIANTs or, through the I-prefixed members, as an IDispatch reference with an
 * int count. ReferencePointCurveFeatureData shares the GUID and links to
 * ReferencePointCurveFeatureDataClass for creation with new.
 */
namespace LanroLio
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The members that ReferencePointCurveFeatureDataClass implements, with its DispIds, marshalling and order.
    /// </summary>
    [Guid("5041F2A8-F126-418B-AC03-B415CF732F2C"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), ComImport]
    public interface IReferencePointCurveFeatureData
    {
        /// <summary>
        /// Unlike the other feature-data interfaces, the one access member here takes typed
        /// ModelDoc2 and Component2 pointers rather than IDispatch ones.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        bool AccessSelections([In, MarshalAs(UnmanagedType.Interface)] ModelDoc2 TopDoc, [In, MarshalAs(UnmanagedType.Interface)] Component2 Component);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        void ReleaseSelectionAccess();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        int GetThroughPointCount();
        /// <summary>
        /// Type is an out VARIANT that the server fills alongside the VARIANT result. Both reach
        /// the caller as managed objects.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetThroughPoints([MarshalAs(UnmanagedType.Struct)] out object Type);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)]
        void SetThroughPoints([In, MarshalAs(UnmanagedType.Struct)] object Pts);
        /// <summary>
        /// As declared, one IDispatch reference and one int Type come back, whatever Count is.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object IGetThroughPoints([In] int Count, out int Type);
        /// <summary>
        /// Pts is passed by reference but marked [In], so nothing the server writes there reaches
        /// the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        void ISetThroughPoints([In] int Count, [In, MarshalAs(UnmanagedType.IDispatch)] ref object Pts);
    }

    [Guid("5041F2A8-F126-418B-AC03-B415CF732F2C"), CoClass(typeof(ReferencePointCurveFeatureDataClass)), ComImport]
    public interface ReferencePointCurveFeatureData : IReferencePointCurveFeatureData
    {
    }
}
