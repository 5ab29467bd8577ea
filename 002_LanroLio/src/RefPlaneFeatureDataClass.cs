/*
 * Declares a creatable COM class for reference-plane feature data whose selection members forward
 * to the COM object. Access methods come in an IDispatch form and a typed ModelDoc2 and Component2
 * form. Selections are read and written only through the counted I-methods.
 */
using System;
using System.Runtime.InteropServices;

namespace LanroLio
{
    [ComImport, Guid("5EE2BF86-C159-4DCB-944A-99ACC772679E"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class RefPlaneFeatureDataClass : IRefPlaneFeatureData, RefPlaneFeatureData
    {
        [DispId(1)]
        public extern virtual bool AccessSelections([In, MarshalAs(UnmanagedType.IDispatch)] object TopDoc, [In, MarshalAs(UnmanagedType.IDispatch)] object Component);
        [DispId(2)]
        public extern virtual bool IAccessSelections([In, MarshalAs(UnmanagedType.Interface)] ModelDoc2 TopDoc, [In, MarshalAs(UnmanagedType.Interface)] Component2 Component);
        [DispId(3)]
        public extern virtual void ReleaseSelectionAccess();
        [DispId(11)]
        public extern virtual int GetSelectionsCount();
        [DispId(12)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public extern virtual object IGetSelections([In] int Count);
        /// <summary>
        /// Returns void, so unlike the axis data class no success flag reaches the caller.
        /// </summary>
        [DispId(13)]
        public extern virtual void ISetSelections([In] int Count, [In, MarshalAs(UnmanagedType.IDispatch)] ref object Entities);
    }
}
