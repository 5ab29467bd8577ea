using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace LanroLio
{
  #region Enum EnumCoEdgesClass
  // CoClass: EnumCoEdgesClass
  [TypeLibType((short)2)]
  [Guid("83A33D62-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumCoEdgesClass : IEnumCoEdges, EnumCoEdges
  {
    // Methods implementing EnumCoEdges
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out CoEdge Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Skip moves this cursor, the same one Next advances, Celt items ahead without handing them
    /// out. The signature returns void, so interop drops the success code S_FALSE that a short skip
    /// returns under the COM enumerator convention. Running past the end therefore raises nothing;
    /// only failure HRESULTs surface, as a COMException.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Reset rewinds the cursor to the first item so that Next starts over. A cursor already read
    /// to its end needs this before it can be walked again.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Clone returns a separate enumerator at the same position. Next, Skip or Reset on one does
    /// not move the other, so a caller can read ahead on the copy and keep its place here.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumCoEdges Ppenum);
  }
  #endregion

  #region Enum EnumComponents2Class
  // CoClass: EnumComponents2Class
  [TypeLibType((short)2)]
  [Guid("FD27DA22-03E0-4DB9-82DA-FCF94B11A2FE")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumComponents2Class : IEnumComponents2, EnumComponents2
  {
    // Methods implementing EnumComponents2
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Component2 Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Next above marshals Rgelt as a single interface reference, so at most one item arrives per
    /// call. Because the void return hides S_FALSE, PceltFetched coming back as 0 is what shows the
    /// end was reached.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// InternalCall on an extern member of a ComImport class tells the runtime to forward the call
    /// into the COM object, since these members have no managed body. The class lists both
    /// IEnumComponents2 and EnumComponents2, and a call through either one reaches this same
    /// method.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Ppenum is typed as the EnumComponents2 interface, not this class, so the copy is reached
    /// only through that interface.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumComponents2 Ppenum);
  }
  #endregion

  #region Enum EnumComponentsClass
  // CoClass: EnumComponentsClass
  [TypeLibType((short)18)]
  [Guid("51EFB945-D449-11D3-AEBE-00C04F683CBA")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumComponentsClass : IEnumComponents, EnumComponents
  {
    // Methods implementing EnumComponents
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Component Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Skip here follows the same end rule as the other enumerators. A count larger than what
    /// remains stops at the end without an exception.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumComponents Ppenum);
  }
  #endregion

  #region Enum EnumCurvesClass
  // CoClass: EnumCurvesClass
  [TypeLibType((short)2)]
  [Guid("5B57E3BD-7139-11D3-AEA2-00C04F683CBA")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumCurvesClass : IEnumCurves, EnumCurves
  {
    // Methods implementing EnumCurves
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Curve Rgelt, [In, Out] ref int PceltFetched);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// The cloned curve enumerator starts where this one stands now, not at the first curve. Call
    /// Reset on it if a full pass is wanted.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumCurves Ppenum);
  }
  #endregion

  #region Enum EnumDisplayDimensionsClass
  // CoClass: EnumDisplayDimensionsClass
  [TypeLibType((short)2)]
  [Guid("83A33DAC-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumDisplayDimensionsClass : IEnumDisplayDimensions, EnumDisplayDimensions
  {
    // Methods implementing EnumDisplayDimensions
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out DisplayDimension Rgelt, [In, Out] ref int PceltFetched);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumDisplayDimensions Ppenum);
  }
  #endregion

  #region Enum EnumDocuments2Class
  // CoClass: EnumDocuments2Class
  [TypeLibType((short)2)]
  [Guid("FCE9FE1B-A6B2-4AB9-817D-D49F14E7F783")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumDocuments2Class : IEnumDocuments2, EnumDocuments2
  {
    // Methods implementing EnumDocuments2
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out ModelDoc2 Rgelt, [In, Out] ref int PceltFetched);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Each document the clone returns comes back as a separate runtime-callable wrapper. Walking
    /// the original and the copy side by side can therefore hand out two wrappers for one document.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumDocuments2 Ppenum);
  }
  #endregion

  #region Enum EnumDocumentsClass
  // CoClass: EnumDocumentsClass
  [TypeLibType((short)18)]
  [Guid("83A33DB4-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumDocumentsClass : IEnumDocuments, EnumDocuments
  {
    // Methods implementing EnumDocuments
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out ModelDoc Rgelt, [In, Out] ref int PceltFetched);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumDocuments Ppenum);
  }
  #endregion

  #region Enum EnumDrSectionsClass
  // CoClass: EnumDrSectionsClass
  [TypeLibType((short)2)]
  [Guid("585A6A16-E95B-11D3-AEBC-00C04F603FAF")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumDrSectionsClass : IEnumDrSections, EnumDrSections
  {
    // Methods implementing EnumDrSections
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out DrSection Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// A Celt of 0 asks the drawing-section cursor to move nowhere, so the next Next call returns
    /// the same section it would have returned anyway.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumDrSections Ppenum);
  }
  #endregion

  #region Enum EnumEdgesClass
  // CoClass: EnumEdgesClass
  [TypeLibType((short)2)]
  [Guid("83A33D60-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumEdgesClass : IEnumEdges, EnumEdges
  {
    // Methods implementing EnumEdges
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Edge Rgelt, [In, Out] ref int PceltFetched);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumEdges Ppenum);
  }
  #endregion

  #region Enum EnumFaces2Class
  // CoClass: EnumFaces2Class
  [TypeLibType((short)2)]
  [Guid("5F269D24-E7A6-45B4-8850-15983215B0FE")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumFaces2Class : IEnumFaces2, EnumFaces2
  {
    // Methods implementing EnumFaces2
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Face2 Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Faces come back as Face2, while EnumFacesClass further down yields Face. The two enumerators
    /// are separate objects with separate cursors, and skipping on one leaves the other where it
    /// was.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumFaces2 Ppenum);
  }
  #endregion

  #region Enum EnumFacesClass
  // CoClass: EnumFacesClass
  [TypeLibType((short)18)]
  [Guid("83A33D5C-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumFacesClass : IEnumFaces, EnumFaces
  {
    // Methods implementing EnumFaces
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Face Rgelt, [In, Out] ref int PceltFetched);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumFaces Ppenum);
  }
  #endregion

  #region Enum EnumLoops2Class
  // CoClass: EnumLoops2Class
  [TypeLibType((short)2)]
  [Guid("BAA5C9A5-CCE2-44D7-979A-88C1720F82AA")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumLoops2Class : IEnumLoops2, EnumLoops2
  {
    // Methods implementing EnumLoops2
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Loop2 Rgelt, [In, Out] ref int PceltFetched);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumLoops2 Ppenum);
  }
  #endregion

  #region Enum EnumLoopsClass
  // CoClass: EnumLoopsClass
  [TypeLibType((short)18)]
  [Guid("83A33D5E-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumLoopsClass : IEnumLoops, EnumLoops
  {
    // Methods implementing EnumLoops
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Loop Rgelt, [In, Out] ref int PceltFetched);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumLoops Ppenum);
  }
  #endregion

  #region Enum EnumModelViewsClass
  // CoClass: EnumModelViewsClass
  [TypeLibType((short)2)]
  [Guid("83A33DB2-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumModelViewsClass : IEnumModelViews, EnumModelViews
  {
    // Methods implementing EnumModelViews
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out ModelView Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Skip counts model views one per step, the same unit Next uses, so Skip(n) followed by Next
    /// returns the item n places further on. For example, from the start, Skip(2) then Next gives
    /// the third view.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumModelViews Ppenum);
  }
  #endregion

  #region Enum EnumSketchHatchesClass
  // CoClass: EnumSketchHatchesClass
  [TypeLibType((short)2)]
  [Guid("54729B8F-4086-11D3-AE9B-00C04F683CBA")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumSketchHatchesClass : IEnumSketchHatches, EnumSketchHatches
  {
    // Methods implementing EnumSketchHatches
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out SketchHatch Rgelt, [In, Out] ref int PceltFetched);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumSketchHatches Ppenum);
  }
  #endregion

  #region Enum EnumSketchPointsClass
  // CoClass: EnumSketchPointsClass
  [TypeLibType((short)2)]
  [Guid("83A33DCE-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumSketchPointsClass : IEnumSketchPoints, EnumSketchPoints
  {
    // Methods implementing EnumSketchPoints
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out SketchPoint Rgelt, [In, Out] ref int PceltFetched);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Once the points have been read to the end, Reset is the only way shown here to read them
    /// again; Clone on an exhausted cursor gives a copy that is exhausted too.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumSketchPoints Ppenum);
  }
  #endregion

  #region Enum EnumSketchSegmentsClass
  // CoClass: EnumSketchSegmentsClass
  [TypeLibType((short)2)]
  [Guid("83A33DF0-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface((short)0)]
  [ComImport]
  public class EnumSketchSegmentsClass : IEnumSketchSegments, EnumSketchSegments
  {
    // Methods implementing EnumSketchSegments
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out SketchSegment Rgelt, [In, Out] ref int PceltFetched);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// A clone taken before segments are read keeps the starting position, so the caller can walk
    /// the same sequence twice without calling Reset on the original.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumSketchSegments Ppenum);
  }
  #endregion
}
