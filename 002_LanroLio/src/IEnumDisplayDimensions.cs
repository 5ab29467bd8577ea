/*
 * Declares the COM enumerator over DisplayDimension objects. The position it walks is kept
 * entirely inside the COM object.
 */
namespace LanroLio {
/// <summary>
/// As an IUnknown-only interface it is called through vtable slots, so declaration order matters.
/// The Guid has to match the IID the object answers in QueryInterface, or the cast throws.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FOleAutomation | System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
[System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
[System.Runtime.InteropServices.Guid("83A33DAB-27C5-11CE-BFD4-00400513BB57")]
public interface IEnumDisplayDimensions {
    /// <summary>
    /// A failing HRESULT becomes an exception because the method is void. A success code such as
    /// S_FALSE never reaches the caller, so the count in PceltFetched is the signal for a short
    /// fetch.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Next([System.Runtime.InteropServices.In] int Celt, [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out DisplayDimension Rgelt, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int PceltFetched);

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Skip([System.Runtime.InteropServices.In] int Celt);

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Reset();

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Clone([System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out EnumDisplayDimensions Ppenum);
}}
