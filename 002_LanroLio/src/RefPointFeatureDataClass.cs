/*
 * Declares a creatable COM class for reference-point feature data, with the same member shape as
 * the plane feature data class but different DispIds. Those DispIds decide which COM member each
 * call reaches.
 */
using System;
using System.Runtime.InteropServices;

namespace LanroLio
{
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("22245747-0420-4D86-9171-750E6F32C1A8"), ClassInterface(ClassInterfaceType.None)]
    public class RefPointFeatureDataClass : IRefPointFeatureData, RefPointFeatureData
    {
        /// <summary>
        /// Takes both arguments as IDispatch so untyped objects can be passed, while
        /// IAccessSelections takes the same pair as typed interfaces.
        /// </summary>
        [DispId(1)]
        public extern virtual bool AccessSelections([In, MarshalAs(UnmanagedType.IDispatch)] object TopDoc, [In, MarshalAs(UnmanagedType.IDispatch)] object Component);
        [DispId(2)]
        public extern virtual bool IAccessSelections([In, MarshalAs(UnmanagedType.Interface)] ModelDoc2 TopDoc, [In, MarshalAs(UnmanagedType.Interface)] Component2 Component);
        [DispId(3)]
        public extern virtual void ReleaseSelectionAccess();
        [DispId(8)]
        public extern virtual int GetSelectionsCount();
        [DispId(9)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public extern virtual object IGetSelections([In] int Count);
        [DispId(10)]
        public extern virtual void ISetSelections([In] int Count, [In, MarshalAs(UnmanagedType.IDispatch)] ref object Entities);
    }
}
