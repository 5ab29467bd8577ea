/*
 * Declares managed bindings for COM enumerators served by an external component, one per kind of
 * geometry, document, view or sketch item. Each region pairs a ComImport class, whose GUID is the
 * CLSID used to create it and whose extern methods have no managed body, with an empty interface
 * whose CoClass attribute lets `new` on that interface build the class. Calls go through the
 * runtime to the COM object, which holds the cursor. Under the usual COM enumerator contract, Next
 * hands out items, Skip advances the cursor, Reset rewinds it and Clone copies it. Items arrive
 * typed as the member-less interfaces at the end.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace LanroLio
{
  #region Enum EnumCoEdgesClass
  // CoClass: EnumCoEdgesClass
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("83A33D62-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumCoEdgesClass : IEnumCoEdges, EnumCoEdges
  {
    // Methods implementing EnumCoEdges
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out CoEdge Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Skip moves the cursor forward by Celt items without returning them. From the start, Skip(2)
    /// followed by Next(1, ...) delivers the third coedge.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Reset puts the cursor back before the first item, so the same set can be walked again
    /// without asking the server for a new enumerator.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Clone returns a second enumerator at this one's current position. Advancing either one
    /// afterwards leaves the other where it was.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumCoEdges Ppenum);
  }

  /// <summary>
  /// Casting a COM object to this type makes the runtime call QueryInterface with this GUID.
  /// Because of CoClass, `new EnumCoEdges()` creates an EnumCoEdgesClass. It declares no members,
  /// so every call goes through IEnumCoEdges.
  /// </summary>
  [Guid("7A28FFE2-496B-4AA6-86A0-E38F092AB4AC")]
  [CoClass(typeof(EnumCoEdgesClass))]
  [ComImport]
  public interface EnumCoEdges : IEnumCoEdges
  {
  }
  #endregion

  #region Enum EnumComponents2Class
  // CoClass: EnumComponents2Class
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("FD27DA22-03E0-4DB9-82DA-FCF94B11A2FE")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumComponents2Class : IEnumComponents2, EnumComponents2
  {
    // Methods implementing EnumComponents2
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Component2 Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// The method returns void, so the runtime consumes the HRESULT. A failure code becomes a
    /// managed exception, but a success code for a skip that ran past the end is not visible to the
    /// caller.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Reset takes and returns nothing. It only changes the cursor held by the COM object, and
    /// every managed reference to that same object sees the change.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// The clone is a separate COM object with its own cursor. A caller can read ahead on the copy
    /// while the original keeps its position.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumComponents2 Ppenum);
  }

  /// <summary>
  /// The class GUID and this GUID differ because one names the creatable class and the other the
  /// interface that QueryInterface is asked for.
  /// </summary>
  [Guid("F6804D12-B73A-49AF-81C6-05BABB58B812")]
  [CoClass(typeof(EnumComponents2Class))]
  [ComImport]
  public interface EnumComponents2 : IEnumComponents2
  {
  }
  #endregion

  #region Enum EnumComponentsClass
  // CoClass: EnumComponentsClass
  [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FCanCreate)]
  [Guid("51EFB945-D449-11D3-AEBE-00C04F683CBA")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumComponentsClass : IEnumComponents, EnumComponents
  {
    // Methods implementing EnumComponents
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Component Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Celt is passed by value and nothing comes back. The only way to learn where the cursor
    /// landed is a following Next call and the count it writes to PceltFetched.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// After Reset, the next call to Next begins again at the first component the server holds.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Ppenum is an out parameter, so whatever the variable held before is replaced. If the call
    /// fails, an exception is raised and no clone is returned.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumComponents Ppenum);
  }

  /// <summary>
  /// The paired class carries FHidden in its type library flags. That hides it from type browsers
  /// but still allows creation through `new EnumComponents()`, since FCanCreate is also set.
  /// </summary>
  [Guid("433D08B9-79EE-40A9-9C0F-A9CC5CC93FC4")]
  [CoClass(typeof(EnumComponentsClass))]
  [ComImport]
  public interface EnumComponents : IEnumComponents
  {
  }
  #endregion

  #region Enum EnumCurvesClass
  // CoClass: EnumCurvesClass
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("5B57E3BD-7139-11D3-AEA2-00C04F683CBA")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumCurvesClass : IEnumCurves, EnumCurves
  {
    // Methods implementing EnumCurves
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Curve Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Under the enumerator contract, a Celt of zero leaves the cursor where it is.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Rewinds the curve cursor. Clones made earlier keep their own positions.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// The copy is returned through an interface pointer and wrapped like the Curve items from
    /// Next. Holding it keeps the server-side enumerator alive until the wrapper is released.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumCurves Ppenum);
  }

  /// <summary>
  /// Requesting this type from a COM object queries for this IID. If the object does not implement
  /// it, the cast throws instead of returning a reference.
  /// </summary>
  [Guid("5B57E3BC-7139-11D3-AEA2-00C04F683CBA")]
  [CoClass(typeof(EnumCurvesClass))]
  [ComImport]
  public interface EnumCurves : IEnumCurves
  {
  }
  #endregion

  #region Enum EnumDisplayDimensionsClass
  // CoClass: EnumDisplayDimensionsClass
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("83A33DAC-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumDisplayDimensionsClass : IEnumDisplayDimensions, EnumDisplayDimensions
  {
    // Methods implementing EnumDisplayDimensions
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out DisplayDimension Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Skipping display dimensions only moves the cursor. The skipped objects are never handed to
    /// managed code, so no wrappers are created for them.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Lets a caller restart the walk over the same display dimensions.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// A clone taken after Skip(3) yields the fourth item on its first Next, the same as the
    /// original would.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumDisplayDimensions Ppenum);
  }

  /// <summary>
  /// Only the IID of IEnumDisplayDimensions matters for calls made through this type, because it
  /// adds no slots of its own.
  /// </summary>
  [Guid("83A33DAB-27C5-11CE-BFD4-00400513BB57")]
  [CoClass(typeof(EnumDisplayDimensionsClass))]
  [ComImport]
  public interface EnumDisplayDimensions : IEnumDisplayDimensions
  {
  }
  #endregion

  #region Enum EnumDocuments2Class
  // CoClass: EnumDocuments2Class
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("FCE9FE1B-A6B2-4AB9-817D-D49F14E7F783")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumDocuments2Class : IEnumDocuments2, EnumDocuments2
  {
    // Methods implementing EnumDocuments2
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out ModelDoc2 Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Advances over ModelDoc2 items without marshaling any of them.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Resetting affects only this enumerator object, not the documents it lists.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// The clone is typed as EnumDocuments2. The runtime queries the returned object for this
    /// interface's IID when wrapping it.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumDocuments2 Ppenum);
  }

  /// <summary>
  /// `new EnumDocuments2()` activates the COM class by the CLSID on EnumDocuments2Class, so the
  /// server must be registered for creation to succeed.
  /// </summary>
  [Guid("76D82D71-339A-4D1C-91A1-F6AC0CF9B625")]
  [CoClass(typeof(EnumDocuments2Class))]
  [ComImport]
  public interface EnumDocuments2 : IEnumDocuments2
  {
  }
  #endregion

  #region Enum EnumDocumentsClass
  // CoClass: EnumDocumentsClass
  [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FCanCreate)]
  [Guid("83A33DB4-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumDocumentsClass : IEnumDocuments, EnumDocuments
  {
    // Methods implementing EnumDocuments
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out ModelDoc Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Each skipped ModelDoc counts as one toward Celt.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Rewinds the cursor of this COM enumerator.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Produces an independent EnumDocuments enumerator at the current position.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumDocuments Ppenum);
  }

  /// <summary>
  /// The paired class is flagged FHidden, like the other enumerators whose names have no 2 suffix
  /// in this file.
  /// </summary>
  [Guid("83A33DB3-27C5-11CE-BFD4-00400513BB57")]
  [CoClass(typeof(EnumDocumentsClass))]
  [ComImport]
  public interface EnumDocuments : IEnumDocuments
  {
  }
  #endregion

  #region Enum EnumDrSectionsClass
  // CoClass: EnumDrSectionsClass
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("585A6A16-E95B-11D3-AEBC-00C04F603FAF")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumDrSectionsClass : IEnumDrSections, EnumDrSections
  {
    // Methods implementing EnumDrSections
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out DrSection Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Moves past Celt drawing sections.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Returns the section cursor to its start.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// The clone and the original share no cursor state after the call returns.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumDrSections Ppenum);
  }

  /// <summary>
  /// Serves only as an IID and a creation target for EnumDrSectionsClass.
  /// </summary>
  [Guid("585A6A15-E95B-11D3-AEBC-00C04F603FAF")]
  [CoClass(typeof(EnumDrSectionsClass))]
  [ComImport]
  public interface EnumDrSections : IEnumDrSections
  {
  }
  #endregion

  #region Enum EnumEdgesClass
  // CoClass: EnumEdgesClass
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("83A33D60-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumEdgesClass : IEnumEdges, EnumEdges
  {
    // Methods implementing EnumEdges
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Edge Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Skipping edges counts items, not indexes: from position 1, Skip(2) leaves the cursor before
    /// the fourth edge.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// After Reset, Next begins again at the first edge.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Copies the edge enumerator together with its current position.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumEdges Ppenum);
  }

  /// <summary>
  /// A reference of this type reaches Next, Skip, Reset and Clone only through IEnumEdges.
  /// </summary>
  [Guid("83A33D5F-27C5-11CE-BFD4-00400513BB57")]
  [CoClass(typeof(EnumEdgesClass))]
  [ComImport]
  public interface EnumEdges : IEnumEdges
  {
  }
  #endregion

  #region Enum EnumFaces2Class
  // CoClass: EnumFaces2Class
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("5F269D24-E7A6-45B4-8850-15983215B0FE")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumFaces2Class : IEnumFaces2, EnumFaces2
  {
    // Methods implementing EnumFaces2
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Face2 Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Skips Face2 items on the server side.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Restarts the face walk from the first item.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Clone lets two loops over the same faces proceed at different speeds.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumFaces2 Ppenum);
  }

  /// <summary>
  /// Creation through `new EnumFaces2()` yields an EnumFaces2Class.
  /// </summary>
  [Guid("61ECFF18-AC2C-405E-B9B8-30D85FDB5087")]
  [CoClass(typeof(EnumFaces2Class))]
  [ComImport]
  public interface EnumFaces2 : IEnumFaces2
  {
  }
  #endregion

  #region Enum EnumFacesClass
  // CoClass: EnumFacesClass
  [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FCanCreate)]
  [Guid("83A33D5C-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumFacesClass : IEnumFaces, EnumFaces
  {
    // Methods implementing EnumFaces
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Face Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Skips Face items; the count applies to this enumerator alone.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Rewinds this Face enumerator.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Returns a copy typed as EnumFaces at the same position.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumFaces Ppenum);
  }

  /// <summary>
  /// Bound to a class marked FHidden in its type library flags.
  /// </summary>
  [Guid("83A33D5B-27C5-11CE-BFD4-00400513BB57")]
  [CoClass(typeof(EnumFacesClass))]
  [ComImport]
  public interface EnumFaces : IEnumFaces
  {
  }
  #endregion

  #region Enum EnumLoops2Class
  // CoClass: EnumLoops2Class
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("BAA5C9A5-CCE2-44D7-979A-88C1720F82AA")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumLoops2Class : IEnumLoops2, EnumLoops2
  {
    // Methods implementing EnumLoops2
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Loop2 Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Advances the Loop2 cursor by Celt.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Resets the loop cursor to the start.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Duplicates the enumerator and its position.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumLoops2 Ppenum);
  }

  /// <summary>
  /// Queried by this IID when a COM object is cast to EnumLoops2.
  /// </summary>
  [Guid("9A6AD388-3FC9-48DE-BFA5-B8953433AB36")]
  [CoClass(typeof(EnumLoops2Class))]
  [ComImport]
  public interface EnumLoops2 : IEnumLoops2
  {
  }
  #endregion

  #region Enum EnumLoopsClass
  // CoClass: EnumLoopsClass
  [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FCanCreate)]
  [Guid("83A33D5E-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumLoopsClass : IEnumLoops, EnumLoops
  {
    // Methods implementing EnumLoops
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out Loop Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Skips Celt Loop items.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Rewinds the cursor over Loop items.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Returns an independent EnumLoops enumerator.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumLoops Ppenum);
  }

  /// <summary>
  /// The paired class is hidden in its type library, though it can still be created.
  /// </summary>
  [Guid("83A33D5D-27C5-11CE-BFD4-00400513BB57")]
  [CoClass(typeof(EnumLoopsClass))]
  [ComImport]
  public interface EnumLoops : IEnumLoops
  {
  }
  #endregion

  #region Enum EnumModelViewsClass
  // CoClass: EnumModelViewsClass
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("83A33DB2-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumModelViewsClass : IEnumModelViews, EnumModelViews
  {
    // Methods implementing EnumModelViews
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out ModelView Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Skips model views without wrapping them.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Starts the model view walk over.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// The clone starts where this enumerator currently stands.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumModelViews Ppenum);
  }

  /// <summary>
  /// `new EnumModelViews()` creates EnumModelViewsClass through its CLSID.
  /// </summary>
  [Guid("83A33DB1-27C5-11CE-BFD4-00400513BB57")]
  [CoClass(typeof(EnumModelViewsClass))]
  [ComImport]
  public interface EnumModelViews : IEnumModelViews
  {
  }
  #endregion

  #region Enum EnumSketchHatchesClass
  // CoClass: EnumSketchHatchesClass
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("54729B8F-4086-11D3-AE9B-00C04F683CBA")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumSketchHatchesClass : IEnumSketchHatches, EnumSketchHatches
  {
    // Methods implementing EnumSketchHatches
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out SketchHatch Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Passes over Celt sketch hatches.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Rewinds to the first sketch hatch.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Copies the hatch enumerator and its position.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumSketchHatches Ppenum);
  }

  /// <summary>
  /// Reached by QueryInterface for this IID.
  /// </summary>
  [Guid("54729B8E-4086-11D3-AE9B-00C04F683CBA")]
  [CoClass(typeof(EnumSketchHatchesClass))]
  [ComImport]
  public interface EnumSketchHatches : IEnumSketchHatches
  {
  }
  #endregion

  #region Enum EnumSketchPointsClass
  // CoClass: EnumSketchPointsClass
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("83A33DCE-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumSketchPointsClass : IEnumSketchPoints, EnumSketchPoints
  {
    // Methods implementing EnumSketchPoints
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out SketchPoint Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Moves the sketch point cursor forward by Celt.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Restarts enumeration of sketch points.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Gives a second sketch point enumerator at the same position.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumSketchPoints Ppenum);
  }

  /// <summary>
  /// Calls go through IEnumSketchPoints, since this type adds no members.
  /// </summary>
  [Guid("83A33DCD-27C5-11CE-BFD4-00400513BB57")]
  [CoClass(typeof(EnumSketchPointsClass))]
  [ComImport]
  public interface EnumSketchPoints : IEnumSketchPoints
  {
  }
  #endregion

  #region Enum EnumSketchSegmentsClass
  // CoClass: EnumSketchSegmentsClass
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("83A33DF0-27C5-11CE-BFD4-00400513BB57")]
  [ClassInterface(ClassInterfaceType.None)]
  [ComImport]
  public class EnumSketchSegmentsClass : IEnumSketchSegments, EnumSketchSegments
  {
    // Methods implementing EnumSketchSegments
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Next([In] int Celt, [MarshalAsAttribute(UnmanagedType.Interface), Out] out SketchSegment Rgelt, [In, Out] ref int PceltFetched);

    /// <summary>
    /// Skips Celt sketch segments.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Skip([In] int Celt);

    /// <summary>
    /// Returns the segment cursor to its start.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Reset();

    /// <summary>
    /// Clones the segment enumerator with its position.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void Clone([MarshalAsAttribute(UnmanagedType.Interface), Out] out EnumSketchSegments Ppenum);
  }

  /// <summary>
  /// Creation target and IID holder for EnumSketchSegmentsClass.
  /// </summary>
  [Guid("83A33DCF-27C5-11CE-BFD4-00400513BB57")]
  [CoClass(typeof(EnumSketchSegmentsClass))]
  [ComImport]
  public interface EnumSketchSegments : IEnumSketchSegments
  {
  }
  #endregion

  #region Types only passed or returned
  // No member of these is called from here, so they are declared without any.
  [Guid("E491666F-B4C4-4C07-A65C-0D913683857B")]
  [ComImport]
  public interface CoEdge
  {
  }

  /// <summary>
  /// Item type from EnumComponentsClass.Next. Holding one keeps the COM object alive until its
  /// wrapper is released.
  /// </summary>
  [Guid("DC17CD93-8213-4DAE-A346-7C4D1DA5EA6B")]
  [ComImport]
  public interface Component
  {
  }

  /// <summary>
  /// Item type from EnumComponents2Class.Next, identified to the server only by this IID.
  /// </summary>
  [Guid("67F44C6D-1BD7-4285-9EF1-B9B003BD348F")]
  [ComImport]
  public interface Component2
  {
  }

  /// <summary>
  /// Curve items from EnumCurvesClass arrive as this type.
  /// </summary>
  [Guid("E176513D-507D-45FC-859F-9B4EDA94C0CE")]
  [ComImport]
  public interface Curve
  {
  }

  /// <summary>
  /// Display dimensions from the matching enumerator arrive as this type.
  /// </summary>
  [Guid("9B008587-2681-4079-ABBB-2DD79BFC700F")]
  [ComImport]
  public interface DisplayDimension
  {
  }

  /// <summary>
  /// Drawing sections from EnumDrSectionsClass arrive as this type.
  /// </summary>
  [Guid("EC42DA54-222A-4609-A4A9-31ED0D58C367")]
  [ComImport]
  public interface DrSection
  {
  }

  /// <summary>
  /// Edge references from EnumEdgesClass arrive as this type.
  /// </summary>
  [Guid("633FFB55-A77E-4F3C-A978-64C39E884230")]
  [ComImport]
  public interface Edge
  {
  }

  /// <summary>
  /// Face items from the FHidden EnumFacesClass arrive as this type.
  /// </summary>
  [Guid("1E6B85EB-D4F0-45CF-A057-AD440CBB59A9")]
  [ComImport]
  public interface Face
  {
  }

  /// <summary>
  /// Face2 items from EnumFaces2Class arrive as this type.
  /// </summary>
  [Guid("CB0B34C3-9B6C-46E2-8105-546EBC29B3A3")]
  [ComImport]
  public interface Face2
  {
  }

  /// <summary>
  /// Carries only an interface GUID. A reference of this type can be stored or passed, but offers
  /// nothing to call.
  /// </summary>
  [Guid("6BEAFBD1-4BC3-45CE-B453-096C1D0950C6")]
  [ComImport]
  public interface Feature
  {
  }

  /// <summary>
  /// Loop items from EnumLoopsClass arrive as this type.
  /// </summary>
  [Guid("A01484D7-FB37-40F2-B060-CBBAC0F8FB58")]
  [ComImport]
  public interface Loop
  {
  }

  /// <summary>
  /// Loop2 items from EnumLoops2Class arrive as this type.
  /// </summary>
  [Guid("AABF937F-B070-4352-9642-8E1F8F7878E6")]
  [ComImport]
  public interface Loop2
  {
  }

  /// <summary>
  /// Holds only an IID. Casting a COM object to it succeeds only if the object answers
  /// QueryInterface for that IID.
  /// </summary>
  [Guid("DAC16360-AF03-4A43-BCAB-506881E23A3D")]
  [ComImport]
  public interface MathPoint
  {
  }

  /// <summary>
  /// Documents from EnumDocumentsClass arrive as this type.
  /// </summary>
  [Guid("8FF74794-CE1E-4965-B153-D6778394F1B3")]
  [ComImport]
  public interface ModelDoc
  {
  }

  /// <summary>
  /// Documents from EnumDocuments2Class arrive as this type.
  /// </summary>
  [Guid("79AAA234-9D19-456B-B2EE-AD636045B44C")]
  [ComImport]
  public interface ModelDoc2
  {
  }

  /// <summary>
  /// Views from EnumModelViewsClass arrive as this type.
  /// </summary>
  [Guid("3547EDF2-2E07-4AD2-861C-74E14FAD68A9")]
  [ComImport]
  public interface ModelView
  {
  }

  /// <summary>
  /// Has no members; it identifies a COM interface by GUID only.
  /// </summary>
  [Guid("D5DA7797-45E7-4671-B4B4-2F7DEE721778")]
  [ComImport]
  public interface Note
  {
  }

  /// <summary>
  /// Has no members, so code holding one can only pass it on or cast it.
  /// </summary>
  [Guid("ED639A3A-24A9-4B4B-AB63-4AAB7709B59C")]
  [ComImport]
  public interface Sheet
  {
  }

  /// <summary>
  /// Sketch hatches from EnumSketchHatchesClass arrive as this type.
  /// </summary>
  [Guid("456A5367-D968-4B06-B1FB-A6197BFF5078")]
  [ComImport]
  public interface SketchHatch
  {
  }

  /// <summary>
  /// Sketch points from EnumSketchPointsClass arrive as this type.
  /// </summary>
  [Guid("397CA912-7A5A-4281-962E-53A4851070C6")]
  [ComImport]
  public interface SketchPoint
  {
  }

  /// <summary>
  /// Sketch segments from EnumSketchSegmentsClass arrive as this type.
  /// </summary>
  [Guid("C41A1D75-7C1D-4D4C-9F45-DC61D4C37CF7")]
  [ComImport]
  public interface SketchSegment
  {
  }
  #endregion
}
