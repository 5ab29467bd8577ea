/*
 * Declares a dual COM interface that the runtime implements and marshals. Its members take an int
 * RevisionId, a row index or a column index. Strings cross as BSTRs, bools as VARIANT_BOOLs, lists
 * as VARIANTs, and in the I-prefixed forms as single typed results with an int count.
 * RevisionTableAnnotation shares the GUID and links to RevisionTableAnnotationClass for creation
 * with new. A failing HRESULT from any member becomes an exception.
 */
namespace LanroLio
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The members that RevisionTableAnnotationClass implements, with its DispIds, marshalling and order.
    /// </summary>
    [Guid("92AB3C8E-F969-45DB-A762-8DC4BD883B36"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), ComImport]
    public interface IRevisionTableAnnotation
    {
        /// <summary>
        /// These DispIds are hex values from 0x30002 up. Late-bound callers must use exactly these
        /// numbers, while early-bound calls ignore them and go by member order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x30002)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Sheet GetSheet();
        /// <summary>
        /// Revision goes in as a BSTR built from the managed string, and a plain int comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x30003)]
        int AddRevision([In, MarshalAs(UnmanagedType.BStr)] string Revision);
        /// <summary>
        /// Both arguments go by value, and DeleteSymbols and the result both cross as
        /// VARIANT_BOOLs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x30004)]
        bool DeleteRevision([In] int RevisionId, [In] bool DeleteSymbols);
        /// <summary>
        /// The marshaler turns the returned BSTR into a managed string and frees the BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x30006)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetRevisionForId([In] int RevisionId);
        /// <summary>
        /// This and GetIdForRowNumber map an int to an int in opposite directions, one keyed by
        /// RevisionId and the other by RowIndex.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x30007)]
        int GetRowNumberForId([In] int RevisionId);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x30008)]
        int GetIdForRowNumber([In] int RowIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x30009)]
        int GetRevisionSymbolCount([In] int RevisionId);
        /// <summary>
        /// The VARIANT result reaches the caller as a managed object, while IGetRevisionSymbols
        /// below returns a typed Note pointer instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3000a)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetRevisionSymbols([In] int RevisionId);
        /// <summary>
        /// As declared, one Note pointer comes back whatever Count is.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3000b)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Note IGetRevisionSymbols([In] int RevisionId, [In] int Count);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3000c)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetColumnCustomProperty([In] int Index);
        /// <summary>
        /// This takes the same int Index as GetColumnCustomProperty. CustomProp goes in as a BSTR,
        /// and success comes back as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3000d)]
        bool SetColumnCustomProperty([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string CustomProp);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3000e)]
        int GetAllCustomPropertiesCount();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3000f)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetAllCustomProperties();
        /// <summary>
        /// As declared, one BSTR comes back, converted to a managed string, whatever Count is.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x30010)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IGetAllCustomProperties([In] int Count);
    }

    [Guid("92AB3C8E-F969-45DB-A762-8DC4BD883B36"), CoClass(typeof(RevisionTableAnnotationClass)), ComImport]
    public interface RevisionTableAnnotation : IRevisionTableAnnotation
    {
    }
}
