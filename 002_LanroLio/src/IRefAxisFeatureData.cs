/*
 * Declares a dual COM interface that the runtime implements and marshals. Early-bound calls bind
 * by member order through the vtable, and late-bound ones bind by DispId. Most members come in
 * pairs: the plain form passes IDispatch pointers or VARIANTs, and the I-prefixed form passes
 * typed interface pointers or ints. RefAxisFeatureData shares the GUID and adds the CoClass link,
 * so new creates a RefAxisFeatureDataClass.
 */
namespace LanroLio
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The members that RefAxisFeatureDataClass implements, with its DispIds, marshalling and order.
    /// </summary>
    [Guid("CF1C7B51-9938-4BED-BD09-D6426AC23EE2"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), ComImport]
    public interface IRefAxisFeatureData
    {
        /// <summary>
        /// Both arguments go as IDispatch pointers. The compiler accepts any object, but at run
        /// time each must expose IDispatch. IAccessSelections takes them typed instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        bool AccessSelections([In, MarshalAs(UnmanagedType.IDispatch)] object TopDoc, [In, MarshalAs(UnmanagedType.IDispatch)] object Component);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        bool IAccessSelections([In, MarshalAs(UnmanagedType.Interface)] ModelDoc2 TopDoc, [In, MarshalAs(UnmanagedType.Interface)] Component2 Component);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        void ReleaseSelectionAccess();
        /// <summary>
        /// Two VARIANTs cross here: the result and the out EntitiesTypeVar, and both reach the
        /// caller as managed objects.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetSelections([MarshalAs(UnmanagedType.Struct)] out object EntitiesTypeVar);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)]
        bool SetSelections([In, MarshalAs(UnmanagedType.Struct)] object EntitiesVar);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        int GetSelectionsCount();
        /// <summary>
        /// As declared, the result is one IDispatch reference and TypeArr is one int, whatever
        /// Count is.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object IGetSelections([In] int Count, out int TypeArr);
        /// <summary>
        /// [In] on this ref parameter makes marshalling one-way, so nothing the server writes to
        /// EntArr is copied back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(9)]
        bool ISetSelections([In] int Count, [In, MarshalAs(UnmanagedType.IDispatch)] ref object EntArr);
    }

    [Guid("CF1C7B51-9938-4BED-BD09-D6426AC23EE2"), CoClass(typeof(RefAxisFeatureDataClass)), ComImport]
    public interface RefAxisFeatureData : IRefAxisFeatureData
    {
    }
}
