/*
 * Declares a dual COM interface that the runtime implements and marshals. It exposes two lists,
 * each with a count, a typed I-prefixed getter and a typed setter: replacement surfaces as Feature
 * pointers and target faces as Face2 pointers. ReplaceFaceFeatureData shares the GUID and links to
 * ReplaceFaceFeatureDataClass, so new creates one.
 */
namespace LanroLio
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The members that ReplaceFaceFeatureDataClass implements, with its DispIds, marshalling and order.
    /// </summary>
    [Guid("01AED45E-80AC-43E0-AA1A-DBC0686044DC"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), ComImport]
    public interface IReplaceFaceFeatureData
    {
        /// <summary>
        /// Here the typed form comes first, at DispId 1, and the IDispatch form second. Early
        /// binding goes by position, so these two lines must stay in this order even though the
        /// other feature-data interfaces put the IDispatch form first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        bool IAccessSelections([In, MarshalAs(UnmanagedType.Interface)] ModelDoc2 TopDoc, [In, MarshalAs(UnmanagedType.Interface)] Component2 Component);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        bool AccessSelections([In, MarshalAs(UnmanagedType.IDispatch)] object TopDoc, [In, MarshalAs(UnmanagedType.IDispatch)] object Component);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        void ReleaseSelectionAccess();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        int GetReplacementSurfacesCount();
        /// <summary>
        /// As declared, one Feature pointer comes back whatever Count is.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Feature IGetReplacementSurfaces([In] int Count);
        /// <summary>
        /// SurfDisp is [In] ref: the typed pointer goes by reference, but nothing the server writes
        /// back reaches the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)]
        void ISetReplacementSurfaces([In] int Count, [In, MarshalAs(UnmanagedType.Interface)] ref Feature SurfDisp);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        int GetFacesForReplacementCount();
        /// <summary>
        /// As declared, one Face2 pointer comes back whatever Count is.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(9)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Face2 IGetFacesForReplacement([In] int Count);
        /// <summary>
        /// This passes a Face2 one way, by reference, just as ISetReplacementSurfaces does with a
        /// Feature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(10)]
        void ISetFacesForReplacement([In] int Count, [In, MarshalAs(UnmanagedType.Interface)] ref Face2 SurfDisp);
    }

    [Guid("01AED45E-80AC-43E0-AA1A-DBC0686044DC"), CoClass(typeof(ReplaceFaceFeatureDataClass)), ComImport]
    public interface ReplaceFaceFeatureData : IReplaceFaceFeatureData
    {
    }
}
