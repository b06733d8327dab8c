/*
 * Declares three COM interfaces through which managed code drives an unmanaged search component: a
 * quick search and two object-type searches, the third being the second with folder settings
 * added. Each is a dual interface marked ComImport, so there is no managed implementation. The
 * runtime forwards each call either through the vtable, in the order the members are declared, or
 * late-bound through IDispatch by DispId. Search criteria travel as VARIANTs through SetSearch and
 * GetSearch, and names and paths travel as BSTRs. Lists, profiles and fields come back as COM
 * interface pointers wrapped in runtime callable wrappers.
 */
namespace BrabeVik {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System;

    /// <summary>
    /// The Guid is the IID. Casting a COM object's wrapper to this interface makes the runtime call
    /// QueryInterface with it, and the cast throws InvalidCastException if the object refuses.
    /// FDual with FDispatchable marks the interface as reachable both through its vtable and
    /// through IDispatch.
    /// </summary>
    [Guid("BE4F1D20-88A8-11D4-B3FA-0001021F035F"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    public interface IWMQuickSearch : IWMSRCH {
        /// <summary>
        /// InternalCall with MethodCodeType.Runtime leaves the body to the runtime, which turns
        /// each call into a COM call and raises a failing HRESULT as an exception.
        /// </summary>
        [DispId(7)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ClearSearch();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        void SetSearch([In, MarshalAs(UnmanagedType.Struct)] object newVal);
        /// <summary>
        /// The returned VARIANT is converted back to a managed object, for example a boxed integer
        /// or a string, depending on the variant type the component fills in.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(9)]
        object GetSearch();
        /// <summary>
        /// The format enum is passed as its underlying integer. The result is a wrapped interface
        /// pointer to the profile collection, not a managed copy.
        /// </summary>
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMSearchProfiles GetSearchProfiles([In] SearchProfile_Format lFormat);
        /// <summary>
        /// The file name goes as a BSTR that the marshaler allocates and frees around the call. A
        /// null string is sent as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(12)]
        void LoadSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        /// <summary>
        /// Takes a file name and a format and returns a BSTR. The marshaler converts it to a
        /// managed string and frees the unmanaged copy.
        /// </summary>
        [DispId(13)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string SaveSearchProfile([MarshalAs(UnmanagedType.BStr), In] string szFileName, [In] SearchProfile_Format lFormat);
        [DispId(14)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DeleteSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        /// <summary>
        /// The list-item getters use DispIds 17 through 22, written in a mix of decimal and hex.
        /// For example, 0x13 is 19, which falls between GetSearchTextListItems at 18 and
        /// GetAuthorListItems at 20.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(17)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        WMListItems GetObjectTypeListItems();
        [DispId(18)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        WMListItems GetSearchTextListItems();
        [DispId(0x13)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetSearchInListItems();
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(20)]
        WMListItems GetAuthorListItems();
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x15)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        WMListItems GetTimeColumnListItems();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x16)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetTimeOperatorListItems();
        /// <summary>
        /// 0x1d is 29 and the next DispId is 30. The enum result has no MarshalAs, so it travels as
        /// its underlying integer.
        /// </summary>
        [DispId(0x1d)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SearchItem_EditTypes GetTimeOperatorEditType();
        [DispId(30)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        SearchItem_EditTypes GetTimeValueEditType();
    }

    /// <summary>
    /// A separate IID from IWMQuickSearch, so one COM object may answer QueryInterface for either
    /// interface, for both, or for neither.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("E1B57992-28D0-11D5-B3F2-00010207B3F0")]
    [ComImport]
    public interface IWMObjectTypeSearch2 : IWMObjectTypeSearch {
        /// <summary>
        /// A property takes two vtable slots, getter then setter, in the order the accessors are
        /// written. The session is exchanged as a VARIANT in both directions.
        /// </summary>
        [DispId(1)]
        object WMSession {
            [return: MarshalAs(UnmanagedType.Struct)]
            [DispId(1)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [param: In]
            [param: MarshalAs(UnmanagedType.Struct)]
            [DispId(1)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        /// <summary>
        /// WMEntity, LCID, CaseSensitive, IncludePreviousVersions and ObjectType are plain 32-bit
        /// integers on the COM side. CaseSensitive is an int rather than a bool, so callers pass
        /// the raw integer and no boolean conversion takes place.
        /// </summary>
        [DispId(2)]
        int WMEntity {
            [DispId(2)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
            [param: In]
            set;
        }
        [DispId(3)]
        int LCID {
            [DispId(3)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [param: In]
            [DispId(3)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        [DispId(4)]
        int CaseSensitive {
            [DispId(4)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(4)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        [DispId(5)]
        int IncludePreviousVersions {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
            set;
        }
        [DispId(6)]
        int ObjectType {
            [DispId(6)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(6)]
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        /// <summary>
        /// ClearSearch, SetSearch and GetSearch carry the same DispIds 7 to 9 as in IWMQuickSearch,
        /// so late-bound calls by id match. Their vtable slots differ, though, because twelve
        /// property accessor slots come before them here.
        /// </summary>
        [DispId(7)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ClearSearch();
        [DispId(8)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetSearch([In, MarshalAs(UnmanagedType.Struct)] object newVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(9)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetSearch();
        /// <summary>
        /// SearchProfilePath takes DispId 10, an id that IWMQuickSearch does not declare.
        /// </summary>
        [DispId(10)]
        string SearchProfilePath {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(10)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [DispId(10)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        /// <summary>
        /// The profile members reuse DispIds 11 to 14 with the same signatures as in
        /// IWMQuickSearch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMSearchProfiles GetSearchProfiles([In] SearchProfile_Format lFormat);
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LoadSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(13)]
        string SaveSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName, [In] SearchProfile_Format lFormat);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14)]
        void DeleteSearchProfile([MarshalAs(UnmanagedType.BStr), In] string szFileName);
        /// <summary>
        /// The two user-filter properties take and return BSTRs. Assigning a managed string
        /// allocates a BSTR for the call only.
        /// </summary>
        [DispId(15)]
        string UserFilterFullname {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [DispId(15)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        /// <summary>
        /// The accessors are written on one line but carry the same attributes as the expanded
        /// properties. The getter still comes first, which keeps its slot ahead of the setter's.
        /// </summary>
        [DispId(0x10)]
        string UserFilterDomain { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10)] get; [DispId(0x10), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// 0x11 is 17, the same DispId that GetObjectTypeListItems has in IWMQuickSearch.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x11)]
        WMListItems GetObjectTypeListItems();
        /// <summary>
        /// Returns a wrapped interface pointer to the field collection for the chosen object type.
        /// </summary>
        [DispId(0x12)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMObjectTypeFields GetObjectTypeFields();
        /// <summary>
        /// 0x21 is 33 and is declared directly after GetObjectTypeFields, so here it takes the slot
        /// that follows that method.
        /// </summary>
        [DispId(0x21)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string GetSearchChunks();
    }

    /// <summary>
    /// A new IID for the extended search. An object reached as IWMObjectTypeSearch2 must be queried
    /// again for this IID before the folder members below can be used early-bound.
    /// </summary>
    [Guid("E10E18B5-1DE4-44F6-825C-15B3BBBB9664"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    public interface IWMObjectTypeSearch3 : IWMObjectTypeSearch2 {
        [DispId(1)]
        object WMSession { 
            [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [param: In]
            [param: MarshalAs(UnmanagedType.Struct)]
            [DispId(1)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        /// <summary>
        /// Same int property as the expanded form in IWMObjectTypeSearch2, compressed onto one line
        /// with the getter still first.
        /// </summary>
        [DispId(2)]
        int WMEntity { [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [param: In] [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        [DispId(3)]
        int LCID {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
            set;
        }
        [DispId(4)]
        int CaseSensitive {
            [DispId(4)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [param: In]
            [DispId(4)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        [DispId(5)]
        int IncludePreviousVersions {
            [DispId(5)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [param: In]
            [DispId(5)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        [DispId(6)]
        int ObjectType {
            [DispId(6)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)]
            [param: In]
            set;
        }
        /// <summary>
        /// The DispIds and signatures from 7 through 0x12 match IWMObjectTypeSearch2 one for one.
        /// Changing any of them here would make the two declarations disagree for late-bound
        /// callers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        void ClearSearch();
        [DispId(8)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetSearch([MarshalAs(UnmanagedType.Struct), In] object newVal);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(9)]
        object GetSearch();
        [DispId(10)]
        string SearchProfilePath {
            [DispId(10)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [DispId(10)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMSearchProfiles GetSearchProfiles([In] SearchProfile_Format lFormat);
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LoadSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(13)]
        string SaveSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName, [In] SearchProfile_Format lFormat);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14)]
        void DeleteSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        [DispId(15)]
        string UserFilterFullname {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
            set;
        }
        [DispId(0x10)]
        string UserFilterDomain {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10)]
            set;
        }
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x11)]
        WMListItems GetObjectTypeListItems();
        [DispId(0x12)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        WMObjectTypeFields GetObjectTypeFields();
        /// <summary>
        /// 0x1f is 31. It is an integer setting passed by value, and its getter and setter add two
        /// vtable slots.
        /// </summary>
        [DispId(0x1f)]
        int SearchInSubFolder { [DispId(0x1f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x1f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// 0x20 is 32. The folder is exchanged as a BSTR and adds two more slots.
        /// </summary>
        [DispId(0x20)]
        string SearchFolder { [DispId(0x20), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr), In] [DispId(0x20), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        /// <summary>
        /// Same DispId 0x21 as in IWMObjectTypeSearch2, but the four accessor slots of
        /// SearchInSubFolder and SearchFolder come before it. Its vtable slot is therefore four
        /// higher, so a call made through one interface declaration cannot rely on the other's
        /// slot.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x21)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string GetSearchChunks();
    }
}
