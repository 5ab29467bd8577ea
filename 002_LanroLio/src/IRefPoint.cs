/*
 * Declares a one-member dual COM interface that the runtime implements. RefPoint shares its GUID
 * and links to RefPointClass for creation with new.
 */
namespace LanroLio
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The members that RefPointClass implements, with its DispIds, marshalling and order.
    /// </summary>
    [Guid("7AB0FD4B-B0DC-4831-A958-88495815248F"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), ComImport]
    public interface IRefPoint
    {
        /// <summary>
        /// The point comes back as a typed MathPoint interface pointer, not as an IDispatch one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        [return: MarshalAs(UnmanagedType.Interface)]
        MathPoint GetRefPoint();
    }

    [Guid("7AB0FD4B-B0DC-4831-A958-88495815248F"), CoClass(typeof(RefPointClass)), ComImport]
    public interface RefPoint : IRefPoint
    {
    }
}
