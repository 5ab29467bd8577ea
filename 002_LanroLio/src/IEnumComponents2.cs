/*
 * Declares the COM enumerator that hands out Component2 objects one call at a time. The
 * enumeration position lives in the COM object, and the managed side keeps no state.
 */
namespace LanroLio {
/// <summary>
/// InterfaceIsIUnknown binds each call by vtable slot, so Next, Skip, Reset and Clone must keep
/// this order. The Guid must match the IID the object answers, or the cast fails.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FOleAutomation | System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
[System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
[System.Runtime.InteropServices.Guid("F6804D12-B73A-49AF-81C6-05BABB58B812")]
public interface IEnumComponents2 {
    /// <summary>
    /// Because this returns void, a failing HRESULT is thrown as an exception and a success code
    /// such as S_FALSE is dropped. Only PceltFetched shows how many items arrived.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Next([System.Runtime.InteropServices.In] int Celt, [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out Component2 Rgelt, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int PceltFetched);

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Skip([System.Runtime.InteropServices.In] int Celt);

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Reset();

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Clone([System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out EnumComponents2 Ppenum);
}}
