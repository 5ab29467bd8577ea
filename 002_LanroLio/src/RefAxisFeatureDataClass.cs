/*
 * Wraps a creatable COM class for reference-axis feature data. It offers the selection methods in
 * two forms: VARIANT or IDispatch arguments for late binding, and typed or counted ones. No
 * managed code runs in between, so argument values reach the COM object unchanged and its results
 * come back as marshaled.
 */
using System;
using System.Runtime.InteropServices;

namespace LanroLio
{
    [ComImport, Guid("0D7DD9CB-1536-4ADE-A97C-D2C70B0809BF"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class RefAxisFeatureDataClass : IRefAxisFeatureData, RefAxisFeatureData
    {
        [DispId(1)]
        public extern virtual bool AccessSelections([In, MarshalAs(UnmanagedType.IDispatch)] object TopDoc, [In, MarshalAs(UnmanagedType.IDispatch)] object Component);
        [DispId(2)]
        public extern virtual bool IAccessSelections([In, MarshalAs(UnmanagedType.Interface)] ModelDoc2 TopDoc, [In, MarshalAs(UnmanagedType.Interface)] Component2 Component);
        [DispId(3)]
        public extern virtual void ReleaseSelectionAccess();
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object GetSelections([MarshalAs(UnmanagedType.Struct)] out object EntitiesTypeVar);
        [DispId(6)]
        public extern virtual bool SetSelections([In, MarshalAs(UnmanagedType.Struct)] object EntitiesVar);
        [DispId(7)]
        public extern virtual int GetSelectionsCount();
        /// <summary>
        /// Count is passed as a plain int, and nothing on the managed side compares it with
        /// GetSelectionsCount.
        /// </summary>
        [DispId(8)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public extern virtual object IGetSelections([In] int Count, out int TypeArr);
        /// <summary>
        /// EntArr goes by reference as an IDispatch pointer together with Count, and no managed
        /// code checks that the two agree.
        /// </summary>
        [DispId(9)]
        public extern virtual bool ISetSelections([In] int Count, [In, MarshalAs(UnmanagedType.IDispatch)] ref object EntArr);
    }
}
