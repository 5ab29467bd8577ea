/*
 * Declares a dual COM interface that the runtime implements. Calls bind by member order when
 * early-bound and by DispId when late-bound. RefPlane shares the GUID and links to RefPlaneClass
 * for creation with new.
 */
namespace LanroLio
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The members that RefPlaneClass implements, with its DispIds, marshalling and order.
    /// </summary>
    [Guid("94D86D23-098C-4041-8716-1370490AC081"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), ComImport]
    public interface IRefPlane
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetRefPlaneParams();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        double IGetRefPlaneParams();
        /// <summary>
        /// The result comes back as a typed MathPoint pointer. A failing HRESULT from any member
        /// here reaches managed code as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        MathPoint IGetBoundingBox();
    }

    [Guid("94D86D23-098C-4041-8716-1370490AC081"), CoClass(typeof(RefPlaneClass)), ComImport]
    public interface RefPlane : IRefPlane
    {
    }
}
