/*
 * Declares a hidden dual COM interface for a view that has a window handle, a hosted control and
 * activation and deletion calls. The runtime forwards each call to the wrapped COM object, matched
 * by its DispId.
 */
namespace LanroLio
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("83A33D75-27C5-11CE-BFD4-00400513BB57"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden)]
    public interface IFeatMgrView
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        int GetFeatMgrViewWnd();
        /// <summary>
        /// GetControl and IGetControl differ only in marshalling: the first returns an IDispatch
        /// reference for late binding, the second a raw IUnknown reference.
        /// </summary>
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        object GetControl();
        [return: MarshalAs(UnmanagedType.IUnknown)]
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        object IGetControl();
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int ActivateView();
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool DeActivateView();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)]
        bool DeleteView();
        /// <summary>
        /// Counterpart of GetFeatMgrViewWnd that returns a 64-bit long instead of a 32-bit int.
        /// </summary>
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        long GetFeatMgrViewWndx64();
    }
}
