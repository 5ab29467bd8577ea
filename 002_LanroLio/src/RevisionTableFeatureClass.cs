/*
 * Declares a creatable COM class for a revision table feature that returns its Feature and lists
 * its table annotations.
 */
using System;
using System.Runtime.InteropServices;

namespace LanroLio
{
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("DA0D8D86-5C82-455F-92DD-223A79C29518"), ClassInterface(ClassInterfaceType.None)]
    public class RevisionTableFeatureClass : IRevisionTableFeature, RevisionTableFeature
    {
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Feature GetFeature();
        [DispId(2)]
        public extern virtual int GetTableAnnotationCount();
        /// <summary>
        /// Annotations come back as one VARIANT, or as a typed RevisionTableAnnotation from the
        /// counted I-method, whose Count is not checked here.
        /// </summary>
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object GetTableAnnotations();
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual RevisionTableAnnotation IGetTableAnnotations([In] int Count);
    }
}
