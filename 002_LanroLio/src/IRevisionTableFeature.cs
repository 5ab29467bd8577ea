/*
 * Declares a dual COM interface that the runtime implements and marshals. It gives typed access to
 * a Feature and to table annotations, both as a VARIANT list and through an I-prefixed member with
 * a count. RevisionTableFeature shares the GUID and links to RevisionTableFeatureClass.
 */
namespace LanroLio
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The members that RevisionTableFeatureClass implements, with its DispIds, marshalling and order.
    /// </summary>
    [Guid("C8DD9E77-42E6-4E56-A908-F22998EC66F8"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), ComImport]
    public interface IRevisionTableFeature
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Feature GetFeature();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        int GetTableAnnotationCount();
        /// <summary>
        /// The VARIANT result reaches the caller as a managed object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetTableAnnotations();
        /// <summary>
        /// As declared, this returns one RevisionTableAnnotation pointer whatever Count is. That
        /// type is the coclass interface declared with IRevisionTableAnnotation.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        [return: MarshalAs(UnmanagedType.Interface)]
        RevisionTableAnnotation IGetTableAnnotations([In] int Count);
    }

    [Guid("C8DD9E77-42E6-4E56-A908-F22998EC66F8"), CoClass(typeof(RevisionTableFeatureClass)), ComImport]
    public interface RevisionTableFeature : IRevisionTableFeature
    {
    }
}
