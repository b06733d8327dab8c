/*
 * Declares the managed view of a COM interface for quick searches, which extends IWMQuickSearch4.
 * The CLR implements every member by forwarding the call to the underlying COM object, so the
 * interface holds no state of its own. Callers set criteria properties such as SearchText,
 * Authors, TimeOperator and SearchIn, or exchange a whole search through GetSearch and SetSearch.
 * The GetXxxListItems methods return WMListItems collections for the matching criteria. Named
 * search profiles are saved, loaded and deleted by file name, using SearchProfilePath and a
 * SearchProfile_Format value.
 */
namespace BrabeVik
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with the Guid binds this interface to the native interface of that IID, and
    /// TypeLibType 0x1040 combines FDispatchable and FDual, so the interface can be called through
    /// its vtable or through IDispatch by DispId. For vtable calls the slot order follows the
    /// declaration order below, not the DispId numbers, so reordering or inserting members would
    /// send calls to the wrong native method.
    /// </summary>
    [ComImport, TypeLibType((short) 0x1040), Guid("E5A453CA-AD76-4B01-91B3-179897BB9D15")]
    public interface IWMQuickSearch5 : IWMQuickSearch4
    {
        // Methods
        [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
        void ClearSearch();
        /// <summary>
        /// Both the file name and the return value are marshalled as BSTRs, and lFormat picks the
        /// profile format. The meaning of the returned string is defined by the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SaveSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName, [In] SearchProfile_Format lFormat);
        /// <summary>
        /// UnmanagedType.Struct marshals the return as a VARIANT, so the result arrives as an
        /// object whose runtime type depends on what the COM side stores. SetSearch with DispId 8
        /// accepts a VARIANT in the same way.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetSearch();
        /// <summary>
        /// This loads the profile named by szFileName. DeleteSearchProfile takes the same kind of
        /// name, so both match the names used by SaveSearchProfile.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
        void LoadSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        /// <summary>
        /// The time criteria are split across TimeColumn, TimeOperator and TimeValue. These
        /// edit-type queries report, as SearchItem_EditTypes values, how the value and operator
        /// fields are edited.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(30)]
        SearchItem_EditTypes GetTimeValueEditType();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(22)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetTimeOperatorListItems();
        /// <summary>
        /// newVal is passed as a VARIANT. Any object the runtime can convert to a VARIANT will
        /// marshal, but only the COM object decides which contents it accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
        void SetSearch([In, MarshalAs(UnmanagedType.Struct)] object newVal);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(29)]
        SearchItem_EditTypes GetTimeOperatorEditType();
        /// <summary>
        /// The lFormat argument selects which saved profiles are returned. The result is a
        /// WMSearchProfiles interface pointer wrapped as a runtime callable wrapper.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMSearchProfiles GetSearchProfiles([In] SearchProfile_Format lFormat);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(18)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetSearchTextListItems();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(21)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetTimeColumnListItems();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(20)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetAuthorListItems();
        /// <summary>
        /// The string is returned as a BSTR. Its content is produced by the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(33)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetSearchChunks();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(14)]
        void DeleteSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(17)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetObjectTypeListItems();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(19)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetSearchInListItems();

        // Properties
        [DispId(1)]
        object WMSession { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
        /// <summary>
        /// Each property's getter and setter share one DispId, following the IDispatch convention
        /// where propget and propput use the same id. String values cross as BSTRs in both
        /// directions.
        /// </summary>
        [DispId(10)]
        string SearchProfilePath { [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(15)]
        string UserFilterFullname { [MethodImpl(MethodImplOptions.InternalCall), DispId(15)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(15)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(16)]
        string UserFilterDomain { [MethodImpl(MethodImplOptions.InternalCall), DispId(16)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(16)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(23)]
        string SearchText { [MethodImpl(MethodImplOptions.InternalCall), DispId(23)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(23)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(25)]
        string Authors { [MethodImpl(MethodImplOptions.InternalCall), DispId(25)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(25)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// This property uses the Search_TimeOperatorValues enum directly, while TimeColumn further
        /// down is a plain int.
        /// </summary>
        [DispId(27)]
        Search_TimeOperatorValues TimeOperator { [MethodImpl(MethodImplOptions.InternalCall), DispId(27)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(27)] [param: In] set; }
        [DispId(28)]
        string TimeValue { [MethodImpl(MethodImplOptions.InternalCall), DispId(28)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(28)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(32)]
        string SearchFolder { [MethodImpl(MethodImplOptions.InternalCall), DispId(32)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(32)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(34)]
        string FileName { [MethodImpl(MethodImplOptions.InternalCall), DispId(34)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(34)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// These int properties are passed as 32-bit integers without conversion, so any flag or
        /// enum meaning is set by the COM object.
        /// </summary>
        [DispId(3)]
        int LCID { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] [param: In] set; }
        [DispId(2)]
        int WMEntity { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [param: In] set; }
        [DispId(4)]
        int CaseSensitive { [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [param: In] set; }
        [DispId(5)]
        int IncludePreviousVersions { [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] [param: In] set; }
        [DispId(6)]
        int ObjectType { [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] [param: In] set; }
        [DispId(24)]
        QuickSearch_SearchInValues SearchIn { [MethodImpl(MethodImplOptions.InternalCall), DispId(24)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(24)] [param: In] set; }
        [DispId(26)]
        int TimeColumn { [MethodImpl(MethodImplOptions.InternalCall), DispId(26)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(26)] [param: In] set; }
        [DispId(31)]
        int SearchInSubFolder { [MethodImpl(MethodImplOptions.InternalCall), DispId(31)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(31)] [param: In] set; }
        /// <summary>
        /// SettingFlag has the highest DispId in the interface, 35.
        /// </summary>
        [DispId(35)]
        int SettingFlag { [MethodImpl(MethodImplOptions.InternalCall), DispId(35)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(35)] [param: In] set; }
    }
}
