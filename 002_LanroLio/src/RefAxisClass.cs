/*
 * Exposes a creatable COM class for reading axis parameters. Each extern member has no managed
 * body, so the runtime forwards every call to the COM object.
 */
using System;
using System.Runtime.InteropServices;

namespace LanroLio
{
    [ComImport, Guid("83A33D87-27C5-11CE-BFD4-00400513BB57"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class RefAxisClass : IRefAxis, RefAxis
    {
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object GetRefAxisParams();
        [DispId(2)]
        public extern virtual double IGetRefAxisParams();
    }
}
