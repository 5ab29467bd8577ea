/*
 * Declares a creatable COM class for reference-plane data. Its three extern members are dispatched
 * to the COM object under the DispIds shown.
 */
using System;
using System.Runtime.InteropServices;

namespace LanroLio
{
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("83A33D85-27C5-11CE-BFD4-00400513BB57")]
    public class RefPlaneClass : IRefPlane, RefPlane
    {
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object GetRefPlaneParams();
        [DispId(2)]
        public extern virtual double IGetRefPlaneParams();
        /// <summary>
        /// The result is marshaled as a typed MathPoint interface pointer rather than an IDispatch.
        /// </summary>
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual MathPoint IGetBoundingBox();
    }
}
