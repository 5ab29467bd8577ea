/*
 * Declares a hidden dual COM interface that the runtime binds to an existing COM object. It
 * exposes, per index, an integer error code and a related entity.
 */
namespace LanroLio
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("9EF72595-1414-46BF-B4BB-B0DA133C893C"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), ComImport]
    public interface IFaultEntity
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(3)]
        int get_ErrorCode([In] int Index);
        /// <summary>
        /// Returns the entity as an IDispatch reference, so callers get a late-bound object rather
        /// than a typed interface.
        /// </summary>
        [DispId(4), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_Entity2([In] int Index);
    }
}
