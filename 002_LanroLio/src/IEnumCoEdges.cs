namespace LanroLio {
/// <summary>
/// Hidden IUnknown-based co-edge enumerator; calls bind by vtable position, so these members must keep
/// their order.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FOleAutomation | System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
[System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)]
[System.Runtime.InteropServices.Guid("7A28FFE2-496B-4AA6-86A0-E38F092AB4AC")]
public interface IEnumCoEdges {
    /// <summary>
    /// Rgelt is one interface reference; PceltFetched reports how many co-edges were actually
    /// returned.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Next([System.Runtime.InteropServices.In] int Celt, [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out CoEdge Rgelt, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int PceltFetched);

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Skip([System.Runtime.InteropServices.In] int Celt);

    /// <summary>
    /// Reset rewinds to the first co-edge.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Reset();

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Clone([System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] out EnumCoEdges Ppenum);
}}
