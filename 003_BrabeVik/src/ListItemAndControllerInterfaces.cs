/*
 * Declares COM interop views of dual (IDispatch plus vtable) interfaces for a search object, list
 * items and their collection, a search controller and an object-type field. Each interface binds
 * to its COM counterpart through the interface ID in its Guid attribute. Because the interfaces
 * are dual, .NET calls go through the vtable, so member declaration order must match the COM
 * interface layout. The DispId values serve late-bound callers and must match the server's
 * dispatch IDs. Collections come back as WMListItems, whose items expose a key, a string value and
 * a property.
 */
using System.Collections;
using System.Reflection;
using System.Runtime.InteropServices;

namespace BrabeVik
{
    /// <summary>
    /// Interface IWMIndexSearch3
    /// </summary>
    [ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("E1F7E044-831C-427B-B2C2-F2F446EDA88B")]
    public interface IWMIndexSearch3 : IWMIndexSearch2
    {
        /// <summary>
        /// The session is passed as a VARIANT (UnmanagedType.Struct), so any COM-compatible value
        /// or object reference can be assigned. Getter and setter share DispId 1 because IDispatch
        /// tells get from put by invoke kind, not by ID.
        /// </summary>
        [DispId(1)] object WMSession { [DispId(1)] [return: MarshalAs(UnmanagedType.Struct)] get; [DispId(1)] [param: In] [param: MarshalAs(UnmanagedType.Struct)] set; }
        [DispId(2)] int WMEntity { [DispId(2)] get; [DispId(2)] [param: In] set; }
        [DispId(3)] int LCID { [DispId(3)] get; [DispId(3)] [param: In] set; }
        [DispId(4)] int CaseSensitive { [DispId(4)] get; [DispId(4)] [param: In] set; }
        [DispId(5)] int IncludePreviousVersions { [DispId(5)] get; [DispId(5)] [param: In] set; }
        [DispId(6)] int ObjectType { [DispId(6)] get; [DispId(6)] [param: In] set; }
        /// <summary>
        /// Takes no arguments and returns nothing; GetSearch and SetSearch at DispIds 9 and 8 read
        /// and replace the search as a VARIANT.
        /// </summary>
        [DispId(7)]
        void ClearSearch();
        [DispId(8)]
        void SetSearch([In][MarshalAs(UnmanagedType.Struct)] object newVal);
        [DispId(9)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetSearch();
        /// <summary>
        /// Strings in this interface cross the boundary as BSTRs, so the marshaler allocates and
        /// frees a BSTR on each call.
        /// </summary>
        [DispId(10)] string SearchProfilePath { [DispId(10)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(10)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// Passes the format enum by value and returns an interface pointer that the runtime wraps
        /// as WMSearchProfiles.
        /// </summary>
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMSearchProfiles GetSearchProfiles([In] SearchProfile_Format lFormat);
        [DispId(12)]
        void LoadSearchProfile([In][MarshalAs(UnmanagedType.BStr)] string szFileName);
        [DispId(13)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SaveSearchProfile([In][MarshalAs(UnmanagedType.BStr)] string szFileName, [In] SearchProfile_Format lFormat);
        [DispId(14)]
        void DeleteSearchProfile([In][MarshalAs(UnmanagedType.BStr)] string szFileName);
        [DispId(15)] string UserFilterFullname { [DispId(15)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(15)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(16)] string UserFilterDomain { [DispId(16)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(16)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// These getters each return a separate WMListItems collection; they differ only in DispId
        /// and vtable slot, so swapping two declarations would call the wrong COM method through
        /// the vtable.
        /// </summary>
        [DispId(17)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetObjectTypeListItems();
        [DispId(18)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetOftenUsedIndexListItems();
        [DispId(19)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetTypeDependentIndexListItems();
        [DispId(20)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetAvailableIndexListItems();
        [DispId(21)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetDateTimeIndexListItems();
        [DispId(22)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetFulltextIndexListItems();
        [DispId(23)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMSearchItems GetSearchItems();
        [DispId(24)] string ListViewColumnHeaders { [DispId(24)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(24)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(25)] int ListViewSettings { [DispId(25)] get; [DispId(25)] [param: In] set; }
        /// <summary>
        /// The dispatch IDs jump from 25 to 31 here; late binding uses the declared number, so IDs
        /// need not be contiguous, but each must equal the server's.
        /// </summary>
        [DispId(31)] int SearchInSubFolder { [DispId(31)] get; [DispId(31)] [param: In] set; }
        [DispId(32)] string SearchFolder { [DispId(32)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(32)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(33)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetSearchChunks();
        [DispId(34)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetVectorIndexListItems();
    }

    /// <summary>
    /// Interface IWMListItem
    /// </summary>
    [ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("564AF534-894F-11D4-B3FB-0001021F035F")]
    public interface IWMListItem
    {
        /// <summary>
        /// Each list entry exposes an integer key, a BSTR value and an integer property through
        /// separate calls.
        /// </summary>
        [DispId(1)]
        int GetKey();
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetValue();
        [DispId(3)]
        int GetProperty();
    }

    /// <summary>
    /// Interface IWMListItems
    /// </summary>
    [ComImport]
    [DefaultMember("Item")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("564AF537-894F-11D4-B3FB-0001021F035F")]
    public interface IWMListItems : IEnumerable
    {
        /// <summary>
        /// DispId 0 is DISPID_VALUE, and DefaultMember("Item") makes this the default member, so
        /// late-bound callers can index the collection directly.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItem Item([In] int lIndex);
        /// <summary>
        /// Unlike the other methods in this document, the parameters carry no [In] attribute; the
        /// int is still passed by value and the string as a BSTR.
        /// </summary>
        [DispId(2)]
        void AddItem(int lKey, [MarshalAs(UnmanagedType.BStr)] string aStr);
        /// <summary>
        /// DispId -4 is DISPID_NEWENUM; the custom marshaler wraps the returned IEnumVARIANT as an
        /// IEnumerator so foreach works over the collection. The new modifier hides
        /// IEnumerable.GetEnumerator so this COM-backed version is used, and FRestricted hides it
        /// from type-library browsers.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Interface IWMOSearchController
    /// </summary>
    [ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("7CC21864-BEBF-11D4-B437-0001021F035F")]
    public interface IWMOSearchController
    {
        /// <summary>
        /// Every member takes or returns a BSTR or interface pointer; the dispatch IDs used are 3,
        /// 5 and 6.
        /// </summary>
        [DispId(3)]
        void CheckSearchProfile([In][MarshalAs(UnmanagedType.BStr)] string szPath);
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMColumnHeaders GetColumnHeaders();
        [DispId(6)]
        void AddSettingsSectionToProfile([In][MarshalAs(UnmanagedType.BStr)] string szPath);
    }

    /// <summary>
    /// Interface IWMObjectTypeField
    /// </summary>
    [ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [Guid("2A86F886-B616-11D4-B42F-0001021F035F")]
    public interface IWMObjectTypeField
    {
        /// <summary>
        /// Returns the field's value list as the same WMListItems collection type used by the
        /// search interface.
        /// </summary>
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetValueListItems();
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetName();
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetColumnName();
        /// <summary>
        /// The field class comes back as the ObjectTypeSearch_FieldClass enum, marshaled by value
        /// as its underlying integer.
        /// </summary>
        [DispId(5)]
        ObjectTypeSearch_FieldClass GetClass();
        [DispId(6)]
        int GetPosX();
        [DispId(7)]
        int GetPosY();
        [DispId(8)]
        int GetSizeX();
        [DispId(9)]
        int GetSizeY();
        [DispId(10)]
        int GetStyle();
        [DispId(11)]
        int GetExtendedStyle();
        [DispId(12)]
        int GetTabOrder();
        [DispId(13)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPaneName();
        [DispId(14)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCaption();
        [DispId(17)]
        int GetVTType();
        [DispId(18)]
        int GetPDType();
        [DispId(19)]
        int GetTabPageIndex();
        [DispId(20)]
        int GetIntegerData00();
        [DispId(21)]
        int GetIntegerData01();
        [DispId(22)]
        int GetIntegerData02();
        [DispId(23)]
        int GetIntegerData03();
        [DispId(24)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetStringData00();
        [DispId(25)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetStringData01();
        [DispId(26)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetStringData02();
        [DispId(27)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetStringData03();
        /// <summary>
        /// For COM interfaces, bool marshals as VARIANT_BOOL by default, where true is -1 and false
        /// is 0.
        /// </summary>
        [DispId(28)]
        bool GetEditable();
        [DispId(29)]
        int GetLength();
        [DispId(30)]
        bool GetMustField();
        [DispId(31)]
        bool GetReadOnly();
        [DispId(32)]
        bool GetWriteOnce();
        /// <summary>
        /// The default of false is a C# optional parameter and applies only to .NET callers; the
        /// COM method itself always receives an explicit value.
        /// </summary>
        [DispId(33)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCaptionEx([In] bool bTranslated = false);
    }
}
