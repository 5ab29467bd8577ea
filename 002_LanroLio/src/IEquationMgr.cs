/*
 * Exposes a COM object that keeps an indexed list of equation strings. Callers add and delete
 * entries by Index, read or rewrite an entry's text, and read its numeric value. They can also
 * change an entry's suppression state for one named configuration or for all of them, and ask
 * GetCount for the number of entries. Every call is forwarded to the COM object, and nothing is
 * stored on the managed side.
 */
namespace LanroLio {
/// <summary>
/// FDual is set and no InterfaceType attribute is given, so the interface is bound as dual.
/// Early-bound calls use the vtable order and late-bound calls use the DispIds, so neither the
/// method order nor the ids may change.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
[System.Runtime.InteropServices.Guid("02272CE8-FE52-4B94-B120-6D1826FDBE32")]
public interface IEquationMgr {
    /// <summary>
    /// Each int here is the method's own return value from the object, not an HRESULT. A failing
    /// HRESULT is turned into an exception before any int comes back.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(2)]
    int Add([System.Runtime.InteropServices.In] int Index, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Equation);

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(3)]
    int Delete([System.Runtime.InteropServices.In] int Index);

    /// <summary>
    /// State applies to every configuration at once. ChangeSuppressionForConfiguration below limits
    /// the change to the one named in ConfigName.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(4)]
    int ChangeSuppressionForAllConfigurations([System.Runtime.InteropServices.In] int Index, [System.Runtime.InteropServices.In] bool State);

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(5)]
    int ChangeSuppressionForConfiguration([System.Runtime.InteropServices.In] int Index, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ConfigName, [System.Runtime.InteropServices.In] bool State);

    /// <summary>
    /// Only a getter is declared for DispId 7, so an entry's value can be read but not set through
    /// this interface.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [System.Runtime.InteropServices.DispId(7)]
    double get_Value([System.Runtime.InteropServices.In] int Index);

    /// <summary>
    /// This call and set_Equation share DispId 8, so late-bound callers see one Equation property
    /// indexed by Index. The BStr result is marshaled into a managed string.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [System.Runtime.InteropServices.DispId(8)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string get_Equation([System.Runtime.InteropServices.In] int Index);

    /// <summary>
    /// This is the put side of DispId 8. It replaces the text stored at Index with the Equation
    /// string passed as a BStr.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [System.Runtime.InteropServices.DispId(8)]
    void set_Equation([System.Runtime.InteropServices.In] int Index, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Equation);

    /// <summary>
    /// Returns the number of entries the object reports. The Index arguments of the other methods
    /// refer to positions in that same list.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(9)]
    int GetCount();
}}
