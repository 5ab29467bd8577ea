/*
 * Declares a creatable COM class for a revision table annotation, with DispIds in the 0x30000
 * range. A revision is added by string and AddRevision returns an int. The other revision methods
 * take that integer RevisionId, and GetRowNumberForId and GetIdForRowNumber map between ids and
 * table rows.
 */
using System;
using System.Runtime.InteropServices;

namespace LanroLio
{
    [ComImport, Guid("1A19C5DC-3113-447C-9CAA-2CEE14A1D7BA"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class RevisionTableAnnotationClass : IRevisionTableAnnotation, RevisionTableAnnotation
    {
        [DispId(0x30002)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Sheet GetSheet();
        [DispId(0x30003)]
        public extern virtual int AddRevision([In, MarshalAs(UnmanagedType.BStr)] string Revision);
        /// <summary>
        /// DeleteSymbols is a separate flag passed alongside RevisionId, so the caller chooses it
        /// on each call.
        /// </summary>
        [DispId(0x30004)]
        public extern virtual bool DeleteRevision([In] int RevisionId, [In] bool DeleteSymbols);
        [DispId(0x30006)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string GetRevisionForId([In] int RevisionId);
        [DispId(0x30007)]
        public extern virtual int GetRowNumberForId([In] int RevisionId);
        [DispId(0x30008)]
        public extern virtual int GetIdForRowNumber([In] int RowIndex);
        [DispId(0x30009)]
        public extern virtual int GetRevisionSymbolCount([In] int RevisionId);
        /// <summary>
        /// Returns all symbols for the id in one VARIANT, whereas IGetRevisionSymbols takes a Count
        /// and returns a typed Note. That Count is not checked against GetRevisionSymbolCount here.
        /// </summary>
        [DispId(0x3000a)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object GetRevisionSymbols([In] int RevisionId);
        [DispId(0x3000b)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Note IGetRevisionSymbols([In] int RevisionId, [In] int Count);
        /// <summary>
        /// Column custom properties are read and written by integer Index, with strings marshaled
        /// as BSTRs in both directions.
        /// </summary>
        [DispId(0x3000c)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string GetColumnCustomProperty([In] int Index);
        [DispId(0x3000d)]
        public extern virtual bool SetColumnCustomProperty([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string CustomProp);
        [DispId(0x3000e)]
        public extern virtual int GetAllCustomPropertiesCount();
        /// <summary>
        /// The full list comes back either as one VARIANT or, through IGetAllCustomProperties, as a
        /// BSTR for a given Count.
        /// </summary>
        [DispId(0x3000f)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object GetAllCustomProperties();
        [DispId(0x30010)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string IGetAllCustomProperties([In] int Count);
    }
}
