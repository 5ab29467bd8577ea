/*
 * Declares a dual COM interface that the runtime implements. It has a count, a first and next pair
 * offered as IDispatch and as typed Edge results, and two setters. ReferenceCurve shares the GUID
 * and links to ReferenceCurveClass, so new creates one.
 */
namespace LanroLio
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The members that ReferenceCurveClass implements, with its DispIds, marshalling and order.
    /// </summary>
    [Guid("DD43C41D-F16D-4133-9B16-72EE53EA060B"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), ComImport]
    public interface IReferenceCurve
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        int GetSegmentCount();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetFirstSegment();
        /// <summary>
        /// This returns the same kind of call as GetFirstSegment, but typed as an Edge pointer
        /// rather than an IDispatch one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Edge IGetFirstSegment();
        /// <summary>
        /// No argument says where to continue from, so that position is kept on the COM side
        /// between calls, not by the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetNextSegment();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Edge IGetNextSegment();
        /// <summary>
        /// Both setters report success as a bool, which is marshalled as a VARIANT_BOOL, the
        /// default for COM interface methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)]
        bool SetColor([In] int ColorIn);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        bool SetVisible([In] bool Visible);
    }

    [Guid("DD43C41D-F16D-4133-9B16-72EE53EA060B"), CoClass(typeof(ReferenceCurveClass)), ComImport]
    public interface ReferenceCurve : IReferenceCurve
    {
    }
}
