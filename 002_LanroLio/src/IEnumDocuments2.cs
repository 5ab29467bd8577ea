/*
 * Declares the COM enumerator that yields ModelDoc2 objects. The managed interface stores nothing,
 * and the COM object tracks the position.
 */
namespace LanroLio {
/// <summary>
/// Methods are reached by vtable slot because of InterfaceIsIUnknown, so Next, Skip, Reset and
/// Clone must not be reordered. The Guid must equal the object's IID.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FOleAutomation | System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
[System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
[System.Runtime.InteropServices.Guid("76D82D71-339A-4D1C-91A1-F6AC0CF9B625")]
public interface IEnumDocuments2 {
    /// <summary>
    /// Errors arrive as exceptions because the HRESULT is hidden by the void return. A non-error
    /// code such as S_FALSE is lost, which leaves PceltFetched as the count to trust.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Next([System.Runtime.InteropServices.In] int Celt, [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out ModelDoc2 Rgelt, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int PceltFetched);

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Skip([System.Runtime.InteropServices.In] int Celt);

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Reset();

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Clone([System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out EnumDocuments2 Ppenum);
}}
