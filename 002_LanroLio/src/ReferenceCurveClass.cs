/*
 * Declares a creatable COM class for a reference curve whose segments are walked as edges. Each
 * getter is offered both as an IDispatch and as a typed Edge.
 */
using System;
using System.Runtime.InteropServices;

namespace LanroLio
{
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("83A33DA4-27C5-11CE-BFD4-00400513BB57")]
    public class ReferenceCurveClass : IReferenceCurve, ReferenceCurve
    {
        [DispId(1)]
        public extern virtual int GetSegmentCount();
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public extern virtual object GetFirstSegment();
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Edge IGetFirstSegment();
        /// <summary>
        /// Takes no argument, so any position in the segment sequence lives in the COM object
        /// rather than with the caller.
        /// </summary>
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public extern virtual object GetNextSegment();
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual Edge IGetNextSegment();
        /// <summary>
        /// ColorIn is an int passed through unchanged, and its encoding is decided on the COM side.
        /// </summary>
        [DispId(6)]
        public extern virtual bool SetColor([In] int ColorIn);
        [DispId(7)]
        public extern virtual bool SetVisible([In] bool Visible);
    }
}
