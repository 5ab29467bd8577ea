/*
 * Declares a creatable COM class for point-curve feature data whose through points are read and
 * written either as VARIANTs or through counted IDispatch calls. Unlike the other feature data
 * classes here, AccessSelections takes only the typed ModelDoc2 and Component2 interfaces.
 */
using System;
using System.Runtime.InteropServices;

namespace LanroLio
{
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("1F440727-3A73-4128-8DA9-D20BAF341BBC"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ReferencePointCurveFeatureDataClass : IReferencePointCurveFeatureData, ReferencePointCurveFeatureData
    {
        [DispId(1)]
        public extern virtual bool AccessSelections([In, MarshalAs(UnmanagedType.Interface)] ModelDoc2 TopDoc, [In, MarshalAs(UnmanagedType.Interface)] Component2 Component);
        [DispId(2)]
        public extern virtual void ReleaseSelectionAccess();
        [DispId(4)]
        public extern virtual int GetThroughPointCount();
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object GetThroughPoints([MarshalAs(UnmanagedType.Struct)] out object Type);
        [DispId(6)]
        public extern virtual void SetThroughPoints([In, MarshalAs(UnmanagedType.Struct)] object Pts);
        /// <summary>
        /// Count goes to the COM object unchecked, and Type comes back as a single int rather than
        /// a VARIANT.
        /// </summary>
        [DispId(7)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public extern virtual object IGetThroughPoints([In] int Count, out int Type);
        [DispId(8)]
        public extern virtual void ISetThroughPoints([In] int Count, [In, MarshalAs(UnmanagedType.IDispatch)] ref object Pts);
    }
}
