/*
 * Declares the COM enumerator that hands out Curve objects. Each call goes straight to the COM
 * object, which holds the current position.
 */
namespace LanroLio {
/// <summary>
/// Calls bind by vtable slot under InterfaceIsIUnknown, so the four methods must stay in this
/// order. The Guid must equal the IID the object accepts, or casting to this interface fails.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FOleAutomation | System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
[System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
[System.Runtime.InteropServices.Guid("5B57E3BC-7139-11D3-AEA2-00C04F683CBA")]
public interface IEnumCurves {
    /// <summary>
    /// The void return hides the HRESULT. Failures raise exceptions, while a success code like
    /// S_FALSE is lost, so read PceltFetched to see how many Curve items came back.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Next([System.Runtime.InteropServices.In] int Celt, [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out Curve Rgelt, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int PceltFetched);

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Skip([System.Runtime.InteropServices.In] int Celt);

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Reset();

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Clone([System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out EnumCurves Ppenum);
}}
