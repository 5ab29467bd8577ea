/*
 * Declares a creatable COM class with one extern method, which returns a point from the COM object
 * as a typed MathPoint interface.
 */
using System;
using System.Runtime.InteropServices;

namespace LanroLio
{
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("F5E056B0-9FE6-4D5B-8BB6-0E2D53D99FA5"), ClassInterface(ClassInterfaceType.None)]
    public class RefPointClass : IRefPoint, RefPoint
    {
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual MathPoint GetRefPoint();
    }
}
