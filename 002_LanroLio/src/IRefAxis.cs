/*
 * Lets managed code call a COM object through a dual interface whose bodies the runtime supplies.
 * RefAxis shares the GUID of IRefAxis and adds only the CoClass link, so new RefAxis() creates a
 * RefAxisClass.
 */
namespace LanroLio
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The members that RefAxisClass implements, with its DispIds, marshalling and order.
    /// </summary>
    [Guid("0A3F372A-CE7A-4560-B596-7AD60715A7DA"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), ComImport]
    public interface IRefAxis
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetRefAxisParams();
        /// <summary>
        /// Returns a plain double rather than the VARIANT that GetRefAxisParams hands back as an
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        double IGetRefAxisParams();
    }

    [Guid("0A3F372A-CE7A-4560-B596-7AD60715A7DA"), CoClass(typeof(RefAxisClass)), ComImport]
    public interface RefAxis : IRefAxis
    {
    }
}
