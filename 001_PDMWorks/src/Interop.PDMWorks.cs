#pragma warning disable 1591

namespace PDMWorks
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System.Collections;
    
    
    /// <summary>
    /// PDMWConnectionEvents
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class _IPDMWConnectionEvents_SinkHelper : _IPDMWConnectionEvents
    {
        
        /// <summary>
        /// A connection-point cookie is the value IConnectionPoint.Advise returns and
        /// IConnectionPoint.Unadvise takes back; this public field starts at zero from the
        /// constructor below.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Internal, so only code in this assembly can create a sink helper.
        /// </summary>
        internal _IPDMWConnectionEvents_SinkHelper()
        {
            // Zero is also the field's default value, so this assignment states the starting value
            // rather than changing it.
            this.m_dwCookie = 0;
        }
    }
    
    sealed partial class _IPDMWConnectionEvents_EventProvider : _IPDMWConnectionEvents_Event, IDisposable
    {
        /// <summary>
        /// The COM object handed to the constructor, seen through its connection-point interface;
        /// it is the only state set before Init runs.
        /// </summary>
        System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Untyped list that Init creates empty; it stays null until Init has run.
        /// </summary>
        ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Result of the FindConnectionPoint lookup in Init; null until then.
        /// </summary>
        System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Finds the event connection point on the stored container and creates an empty sink list.
        /// Nothing in this declaration calls it, so it has to run before either field is used.
        /// Running it again replaces the list with a new empty one, so the list no longer holds
        /// references to earlier helpers.
        /// </summary>
        void Init()
        {
            // Starts as null so it is definitely assigned; FindConnectionPoint fills it through
            // its out parameter.
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pConnectionPoint = null;
            // The Guid(byte[]) constructor needs exactly sixteen bytes and throws
            // ArgumentException for any other length; the resulting identifier is what the
            // container is asked for.
            System.Guid g = new System.Guid(new System.Byte[] {
            89,
            53,
            8,
            254,
            73,
            55,
            32,
            77,
            150,
            244,
            167,
            34,
            203,
            205,
            69,
            129});
            // The ComTypes declaration takes the interface identifier by ref. A failing HRESULT,
            // such as a container without this connection point, is thrown as an exception before
            // either field below is assigned.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref g, out pConnectionPoint);
            // Copied into the field only after the lookup has succeeded.
            this.m_ConnectionPoint = pConnectionPoint;
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        /// <summary>
        /// Only casts and stores the container; the connection-point lookup waits for Init. If the
        /// object does not implement IConnectionPointContainer, the cast throws
        /// InvalidCastException here.
        /// </summary>
        public _IPDMWConnectionEvents_EventProvider(object container)
        {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
        }
        /// <summary>
        /// Detaches the sinks first, then tells the garbage collector to skip finalizing this
        /// object.
        /// </summary>
        public void Dispose()
        {
            this.UnadviseSinks();
            System.GC.SuppressFinalize(this);
        }
    }

    /// <summary>
    /// PDMWConfigurations
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("FEE3369F-0B38-426C-8556-C946E15420CE")]
    [ComImport()]
    public interface IPDMWConfigurations : System.Collections.IEnumerable
    {
        /// <summary>
        /// DispId -4 is the standard DISPID_NEWENUM. The server's IEnumVARIANT is wrapped as an
        /// IEnumerator by EnumeratorToEnumVariantMarshaler, and new hides the inherited
        /// IEnumerable.GetEnumerator so foreach binds to this one.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [DispId(-4)]
        new System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// PDMWDocument
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("F888949D-210C-4801-8A97-1464E73DFC9B")]
    [ComImport()]
    public interface IPDMWDocument
    {
        /// <summary>
        /// Read-only, because only a getter is declared; the property and its getter carry the same
        /// DispId so late-bound and early-bound calls reach the same member.
        /// </summary>
        [DispId(1)]
        string Project
        {
            // The returned BSTR is converted to a managed string.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(2)]
        string Name
        {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(2)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(3)]
        string Revision
        {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(3)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(4)]
        string Owner
        {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(4)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// With no MarshalAs, a DateTime return is marshaled as an OLE Automation DATE.
        /// </summary>
        [DispId(5)]
        DateTime DateModified
        {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(5)]
            get;
        }
        
        [DispId(6)]
        string Description
        {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(6)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(7)]
        string Number
        {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(7)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// The empty-string default is inserted by C# at each call site that leaves out saveDir, so
        /// the server always receives a value. The int it returns is the server's status code.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(9)]
        int Save([In] [MarshalAs(UnmanagedType.BStr)] string saveDir="");
        
        /// <summary>
        /// Both strings travel to the server as BSTR input parameters; the result is the server's
        /// int status.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(17)]
        int AddNote([In] [MarshalAs(UnmanagedType.BStr)] string action, [In] [MarshalAs(UnmanagedType.BStr)] string note);
        
        /// <summary>
        /// Writes to the file named by saveFileName; GetEmbeddedEDWAsBase64 returns the same kind
        /// of content as a Base64 string instead.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(18)]
        int SaveEmbeddedEDW([In] [MarshalAs(UnmanagedType.BStr)] string saveFileName);
        
        /// <summary>
        /// The BSTR result becomes a managed string, which a caller can turn back into bytes with
        /// Convert.FromBase64String.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(19)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEmbeddedEDWAsBase64();
        
        /// <summary>
        /// Paired with ReleaseOwnership; both return the server's int status.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(20)]
        int TakeOwnership();
        
        /// <summary>
        /// The new status is passed as a string; GetStatus reads it back.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(21)]
        int ChangeStatus([In] [MarshalAs(UnmanagedType.BStr)] string i_bstrStatus);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(22)]
        int ReleaseOwnership();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(26)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetStatus();
        
        /// <summary>
        /// Unlike most document calls this returns nothing. Both bool arguments marshal as
        /// VARIANT_BOOL by default, and i_childrenType takes one of the PDMWChildrenType values
        /// below.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(27)]
        void ChangeProject([In] [MarshalAs(UnmanagedType.BStr)] string project, [In] bool bSelectedItem, [In] PDMWorks.PDMWChildrenType i_childrenType, [In] bool bIgnoreLinks);
        
        /// <summary>
        /// Takes the new owner's name, the same kind of value the Owner property returns.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(28)]
        int ChangeOwner([In] [MarshalAs(UnmanagedType.BStr)] string Owner);
        
        /// <summary>
        /// Takes the new revision label and a note, both as BSTR.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(32)]
        int BumpRevision([In] [MarshalAs(UnmanagedType.BStr)] string i_cstrNewRev, [In] [MarshalAs(UnmanagedType.BStr)] string i_cstrNote);
    }

    /// <summary>
    /// PDMWDocumentNotes
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("70760972-EB48-447A-A994-7E6CD030EEB7")]
    [ComImport()]
    public interface IPDMWDocumentNotes : System.Collections.IEnumerable
    {
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [DispId(-4)]
        new System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// PDMWDocuments
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("13707DCF-5700-4EE4-95B3-462BA796E626")]
    [ComImport()]
    public interface IPDMWDocuments : System.Collections.IEnumerable
    {
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [DispId(-4)]
        new System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// PDMWGroup
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("F095A969-DC5C-45F6-B5DD-E8DB1519E1B9")]
    [ComImport()]
    public interface IPDMWGroup
    {
        /// <summary>
        /// Adds or removes a user named by the string; neither call returns a result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(3)]
        void AddUser([In] [MarshalAs(UnmanagedType.BStr)] string userName);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(4)]
        void RemoveUser([In] [MarshalAs(UnmanagedType.BStr)] string userName);
    }

    /// <summary>
    /// PDMWGroups
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("BADFED23-0DD4-47F5-8E94-191203C6C751")]
    [ComImport()]
    public interface IPDMWGroups : System.Collections.IEnumerable
    {
        /// <summary>
        /// Same DISPID_NEWENUM enumerator pattern as the other collections, here over the groups.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [DispId(-4)]
        new System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// PDMWLinks
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("1D17A1DC-6F01-423D-9FFA-58231E136544")]
    [ComImport()]
    public interface IPDMWLinks : System.Collections.IEnumerable
    {
        /// <summary>
        /// Enumerates the links through the same marshaler.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [DispId(-4)]
        new System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// PDMWProject
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("C3285C5C-B279-4EBF-9086-2C205F5AAE7B")]
    [ComImport()]
    public interface IPDMWProject
    {
        /// <summary>
        /// Written as a get_ and set_ pair with SpecialName instead of a C# property because the
        /// getter returns a PDMWProject while the setter takes a string; both share DispId 6.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(6)]
        [return: MarshalAs(UnmanagedType.Interface)]
        PDMWProject get_Parent();
        
        /// <summary>
        /// The parent is given to the server as a BSTR, not as a project object.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(6)]
        void set_Parent([In] [MarshalAs(UnmanagedType.BStr)] string r_pProjects);
        
        /// <summary>
        /// The name and description are sent as BSTR and the server hands back the new project as
        /// an interface pointer.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(7)]
        PDMWProject CreateSubProject([In] [MarshalAs(UnmanagedType.BStr)] string Name, [In] [MarshalAs(UnmanagedType.BStr)] string Description);
        
        /// <summary>
        /// The bool result is the server's success flag.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(9)]
        bool SetUserPermissions([In] [MarshalAs(UnmanagedType.BStr)] string Name, [In] PDMWorks.PDMWPermission permissions);
    }

    /// <summary>
    /// PDMWProjects
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("B41399E3-67C8-4F15-9166-5B4230445E43")]
    [ComImport()]
    public interface IPDMWProjects : System.Collections.IEnumerable
    {
        /// <summary>
        /// Enumerates the projects through the same marshaler.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [DispId(-4)]
        new System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// PDMWProperties
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("DBE4032F-4476-4BF6-9E78-696E2C69B30F")]
    [ComImport()]
    public interface IPDMWProperties : System.Collections.IEnumerable
    {
        /// <summary>
        /// Enumerates the properties; Update and Add below are the collection's other members.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [DispId(-4)]
        new System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// Returns the server's int status for the update.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(3)]
        int Update();
        
        /// <summary>
        /// Returns the new property as an interface pointer of type PDMWProperty.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(4)]
        PDMWProperty Add([In] [MarshalAs(UnmanagedType.BStr)] string Name);
    }

    /// <summary>
    /// PDMWSearchCriteria
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("49D5C947-40C2-4B85-B72C-99C4360B1413")]
    [ComImport()]
    public interface IPDMWSearchCriteria
    {
        /// <summary>
        /// Both file calls report success as a bool rather than throwing for a false result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1)]
        bool LoadFromFile([In] [MarshalAs(UnmanagedType.BStr)] string filename);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(2)]
        bool SaveToFile([In] [MarshalAs(UnmanagedType.BStr)] string filename);
        
        /// <summary>
        /// Takes the same five values that GetCriteria returns through its out parameters, so a
        /// criterion read back can be added again unchanged.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(3)]
        bool AddCriteria([In] PDMWorks.PDMWAndOr andOr, [In] PDMWorks.PDMWPropertyType propertyType, [In] [MarshalAs(UnmanagedType.BStr)] string propertyName, [In] PDMWorks.PDMWConditionType condition, [In] [MarshalAs(UnmanagedType.BStr)] string Value);
        
        /// <summary>
        /// Removes the criterion at Index; the call returns nothing.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(4)]
        void RemoveCriteria([In] int Index);
        
        /// <summary>
        /// Fills all five out parameters for the criterion at Index, and the bool result reports
        /// whether the server found one; the two strings arrive as BSTRs.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(6)]
        bool GetCriteria([In] int Index, out PDMWorks.PDMWAndOr andOr, out PDMWorks.PDMWPropertyType propertyType, [MarshalAs(UnmanagedType.BStr)] out string propertyName, out PDMWorks.PDMWConditionType condition, [MarshalAs(UnmanagedType.BStr)] out string Value);
    }

    /// <summary>
    /// PDMWSearchResults
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("4E10156C-862A-47FE-BD9E-7BD6CDC0E4D7")]
    [ComImport()]
    public interface IPDMWSearchResults : System.Collections.IEnumerable
    {
        /// <summary>
        /// Enumerates search results through the same marshaler.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [DispId(-4)]
        new System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// PDMWUsers
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("B0E3D35F-DF25-41D9-B258-090FC5411EBB")]
    [ComImport()]
    public interface IPDMWUsers : System.Collections.IEnumerable
    {
        /// <summary>
        /// Enumerates the users through the same marshaler.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [DispId(-4)]
        new System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// PDMWConnectionEvents
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("FE083559-3749-4D20-96F4-A722CBCD4581")]
    [ComImport()]
    public interface _IPDMWConnectionEvents
    {
    }

    /// <summary>
    /// The managed side of the connection's events: hooking one up goes through the event
    /// provider, which advises a sink on the connection point of _IPDMWConnectionEvents.
    /// </summary>
    [ComEventInterface(typeof(_IPDMWConnectionEvents), typeof(_IPDMWConnectionEvents_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface _IPDMWConnectionEvents_Event
    {
    }

    /// <summary>
    /// PDMWConnection
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("B3D694B4-6B22-4503-ACAB-CD2FA715F69C")]
    [ComImport()]
    public interface IPDMWConnection
    {
        /// <summary>
        /// Signs in to the vault server at server:port.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1)]
        void Login([In] [MarshalAs(UnmanagedType.BStr)] string userName, [In] [MarshalAs(UnmanagedType.BStr)] string password, [In] [MarshalAs(UnmanagedType.BStr)] string server, [In] int port, [In] int timeout);
        
        /// <summary>
        /// Returns null when the vault holds no document of that name.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(2)]
        PDMWDocument GetSpecificDocument([In] [MarshalAs(UnmanagedType.BStr)] string Name, [In] [MarshalAs(UnmanagedType.BStr)] string project);
        
        /// <summary>
        /// Ends the session that Login opened.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(3)]
        void Logout();
    }

    /// <summary>
    /// PDMWConnection
    /// </summary>
    [Guid("B3D694B4-6B22-4503-ACAB-CD2FA715F69C")]
    [CoClass(typeof(PDMWConnectionClass))]
    [ComImport()]
    public interface PDMWConnection : IPDMWConnection, _IPDMWConnectionEvents_Event
    {
    }

    /// <summary>
    /// Returned by IPDMWProperties.Add; no member of it is used here.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("D910CF25-8B73-4962-932D-D15F8FAF6BE4")]
    [ComImport()]
    public interface PDMWProperty
    {
    }

    /// <summary>
    /// PDMWConfigurations
    /// </summary>
    [Guid("FEE3369F-0B38-426C-8556-C946E15420CE")]
    [CoClass(typeof(PDMWConfigurationsClass))]
    [ComImport()]
    public interface PDMWConfigurations : IPDMWConfigurations
    {
    }

    /// <summary>
    /// PDMWDocument
    /// </summary>
    [Guid("F888949D-210C-4801-8A97-1464E73DFC9B")]
    [CoClass(typeof(PDMWDocumentClass))]
    [ComImport()]
    public interface PDMWDocument : IPDMWDocument
    {
    }

    /// <summary>
    /// PDMWDocumentNotes
    /// </summary>
    [Guid("70760972-EB48-447A-A994-7E6CD030EEB7")]
    [CoClass(typeof(PDMWDocumentNotesClass))]
    [ComImport()]
    public interface PDMWDocumentNotes : IPDMWDocumentNotes
    {
    }

    /// <summary>
    /// PDMWDocuments
    /// </summary>
    [Guid("13707DCF-5700-4EE4-95B3-462BA796E626")]
    [CoClass(typeof(PDMWDocumentsClass))]
    [ComImport()]
    public interface PDMWDocuments : IPDMWDocuments
    {
    }

    /// <summary>
    /// PDMWGroup
    /// </summary>
    [Guid("F095A969-DC5C-45F6-B5DD-E8DB1519E1B9")]
    [CoClass(typeof(PDMWGroupClass))]
    [ComImport()]
    public interface PDMWGroup : IPDMWGroup
    {
    }

    /// <summary>
    /// PDMWGroups
    /// </summary>
    [Guid("BADFED23-0DD4-47F5-8E94-191203C6C751")]
    [CoClass(typeof(PDMWGroupsClass))]
    [ComImport()]
    public interface PDMWGroups : IPDMWGroups
    {
    }

    /// <summary>
    /// PDMWLinks
    /// </summary>
    [Guid("1D17A1DC-6F01-423D-9FFA-58231E136544")]
    [CoClass(typeof(PDMWLinksClass))]
    [ComImport()]
    public interface PDMWLinks : IPDMWLinks
    {
    }

    /// <summary>
    /// PDMWProject
    /// </summary>
    [Guid("C3285C5C-B279-4EBF-9086-2C205F5AAE7B")]
    [CoClass(typeof(PDMWProjectClass))]
    [ComImport()]
    public interface PDMWProject : IPDMWProject
    {
    }

    /// <summary>
    /// PDMWProjects
    /// </summary>
    [Guid("B41399E3-67C8-4F15-9166-5B4230445E43")]
    [CoClass(typeof(PDMWProjectsClass))]
    [ComImport()]
    public interface PDMWProjects : IPDMWProjects
    {
    }

    /// <summary>
    /// PDMWProperties
    /// </summary>
    [Guid("DBE4032F-4476-4BF6-9E78-696E2C69B30F")]
    [CoClass(typeof(PDMWPropertiesClass))]
    [ComImport()]
    public interface PDMWProperties : IPDMWProperties
    {
    }

    /// <summary>
    /// PDMWSearchCriteria
    /// </summary>
    [Guid("49D5C947-40C2-4B85-B72C-99C4360B1413")]
    [CoClass(typeof(PDMWSearchCriteriaClass))]
    [ComImport()]
    public interface PDMWSearchCriteria : IPDMWSearchCriteria
    {
    }

    /// <summary>
    /// PDMWSearchResults
    /// </summary>
    [Guid("4E10156C-862A-47FE-BD9E-7BD6CDC0E4D7")]
    [CoClass(typeof(PDMWSearchResultsClass))]
    [ComImport()]
    public interface PDMWSearchResults : IPDMWSearchResults
    {
    }

    /// <summary>
    /// PDMWAndOr
    /// </summary>
    [Guid("2E86A839-C92B-4F5A-8A60-CD83FBD4C6DF")]
    public enum PDMWAndOr
    {
        
        /// <summary>
        /// Being zero, pdmwOr is what default(PDMWAndOr) and an unset field of this type hold.
        /// </summary>
        pdmwOr = 0,
        
        /// <summary>
        /// The value AddCriteria receives as 1 when a caller passes pdmwAnd.
        /// </summary>
        pdmwAnd = 1,
    }

    /// <summary>
    /// PDMWChildrenType
    /// </summary>
    [Guid("A159B780-8F2C-4C7C-8C9A-67322EDCCAE3")]
    public enum PDMWChildrenType
    {
        
        /// <summary>
        /// Zero, so an uninitialised PDMWChildrenType means NoChildren when passed to
        /// ChangeProject.
        /// </summary>
        NoChildren = 0,
        
        /// <summary>
        /// Value 1, between NoChildren at 0 and AllChildren at 2.
        /// </summary>
        FirstLevelChildren = 1,
        
        /// <summary>
        /// Value 2, the largest defined member; the enum does not reject other integer casts.
        /// </summary>
        AllChildren = 2,
    }
}
#pragma warning restore 1591
