/*
 * Declares a creatable COM class for replace-face feature data that holds two lists: replacement
 * surfaces as Feature and faces for replacement as Face2. Each list has a count getter plus
 * counted I-get and I-set methods. The typed IAccessSelections has DispId 1 and the IDispatch
 * AccessSelections has DispId 2, the reverse of the axis data class.
 */
using System;
using System.Runtime.InteropServices;

namespace LanroLio
{
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("489F09C4-02DB-4E6B-A787-094BAF521EE3"), ClassInterface(ClassInterfaceType.None)]
    public class ReplaceFaceFeatureDataClass : IReplaceFaceFeatureData, ReplaceFaceFeatureData
    {
        [DispId(1)]
        public extern virtual bool IAccessSelections([In, MarshalAs(UnmanagedType.Interface)] ModelDoc2 TopDoc, [In, MarshalAs(UnmanagedType.Interface)] Component2 Component);
        [DispId(2)]
        public extern virtual bool AccessSelections([In, MarshalAs(UnmanagedType.IDispatch)] object TopDoc, [In, MarshalAs(UnmanagedType.IDispatch)] object Component);
        [DispId(3)]
        public extern virtual void ReleaseSelectionAccess();
        [DispId(4)]
        public extern virtual int GetReplacementSurfacesCount();
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Feature IGetReplacementSurfaces([In] int Count);
        /// <summary>
        /// SurfDisp is a single Feature passed by reference alongside Count, and the managed side
        /// does not tie the two together.
        /// </summary>
        [DispId(6)]
        public extern virtual void ISetReplacementSurfaces([In] int Count, [In, MarshalAs(UnmanagedType.Interface)] ref Feature SurfDisp);
        [DispId(8)]
        public extern virtual int GetFacesForReplacementCount();
        [DispId(9)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Face2 IGetFacesForReplacement([In] int Count);
        /// <summary>
        /// Same shape as the surface setter, but typed as Face2, so a Feature cannot be passed
        /// here.
        /// </summary>
        [DispId(10)]
        public extern virtual void ISetFacesForReplacement([In] int Count, [In, MarshalAs(UnmanagedType.Interface)] ref Face2 SurfDisp);
    }
}
