/*
 * Declares a quick search contract: session settings, search criteria held as typed properties,
 * search profile handling, and methods that return WMListItems lists. The interface has no
 * ComImport, so managed callers reach it through ordinary interface dispatch, and the DispId
 * values matter only where the type is exposed to COM through IDispatch. TypeLibType(4160) is 4096
 * + 64, the FDispatchable | FDual pair that IWMSRCH spells out by name. The DispIds run without a
 * gap from 1 to 0x22, one per member, 34 members in all.
 */
namespace BrabeVik
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The members and their order are those WMQuickSearchClass implements explicitly for this
    /// interface; the DispIds are the ones IWMQuickSearch6 gives the same members. The repository
    /// holds no IID for it, so it is declared without ComImport and Guid (the compiler requires
    /// a Guid with ComImport), and only the class and the later generations build on it.
    /// It repeats IWMQuickSearch3 and adds FileName.
    /// </summary>
    [TypeLibType(4160)]
    public interface IWMQuickSearch4 : IWMQuickSearch3
    {
        /// <summary>
        /// Each member below has the same name and signature as one in IWMQuickSearch3 and so hides
        /// it: a call through an IWMQuickSearch4 reference binds here, and an implementing class
        /// must satisfy both declarations.
        /// </summary>
        [DispId(1)]
        object WMSession { [DispId(1)] [return: MarshalAs(UnmanagedType.Struct)] get; [DispId(1)] [param: MarshalAs(UnmanagedType.Struct), In] set; }
        [DispId(2)]
        int WMEntity { [DispId(2)] get; [DispId(2)] [param: In] set; }
        [DispId(3)]
        int LCID { [DispId(3)] get; [DispId(3)] [param: In] set; }
        [DispId(4)]
        int CaseSensitive { [DispId(4)] get; [DispId(4)] [param: In] set; }
        [DispId(5)]
        int IncludePreviousVersions { [DispId(5)] get; [DispId(5)] [param: In] set; }
        [DispId(6)]
        int ObjectType { [DispId(6)] get; [DispId(6)] [param: In] set; }
        [DispId(7)]
        void ClearSearch();
        /// <summary>
        /// SetSearch and GetSearch pass the search as a VARIANT (UnmanagedType.Struct), not as a
        /// typed value, so a caller must check the runtime type of what GetSearch returns.
        /// </summary>
        [DispId(8)]
        void SetSearch([MarshalAs(UnmanagedType.Struct), In] object newVal);
        [DispId(9)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetSearch();
        [DispId(10)]
        string SearchProfilePath { [DispId(10)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(10)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMSearchProfiles GetSearchProfiles([In] SearchProfile_Format lFormat);
        [DispId(12)]
        void LoadSearchProfile([MarshalAs(UnmanagedType.BStr), In] string szFileName);
        [DispId(13)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SaveSearchProfile([MarshalAs(UnmanagedType.BStr), In] string szFileName, [In] SearchProfile_Format lFormat);
        [DispId(14)]
        void DeleteSearchProfile([MarshalAs(UnmanagedType.BStr), In] string szFileName);
        [DispId(15)]
        string UserFilterFullname { [DispId(15)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(15)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(0x10)]
        string UserFilterDomain { [DispId(0x10)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x10)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(0x11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetObjectTypeListItems();
        [DispId(0x12)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetSearchTextListItems();
        [DispId(0x13)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetSearchInListItems();
        /// <summary>
        /// DispId 20 is decimal and equals 0x14, so the numbering runs on from 0x13 without a gap.
        /// </summary>
        [DispId(20)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetAuthorListItems();
        [DispId(0x15)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetTimeColumnListItems();
        [DispId(0x16)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetTimeOperatorListItems();
        [DispId(0x17)]
        string SearchText { [DispId(0x17)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x17)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        /// <summary>
        /// SearchIn and TimeOperator are typed as enums while TimeColumn is a raw int; an enum
        /// crosses as its underlying integer, so this declaration applies no range check to either.
        /// </summary>
        [DispId(0x18)]
        QuickSearch_SearchInValues SearchIn { [DispId(0x18)] get; [DispId(0x18)] [param: In] set; }
        [DispId(0x19)]
        string Authors { [DispId(0x19)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x19)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(0x1a)]
        int TimeColumn { [DispId(0x1a)] get; [DispId(0x1a)] [param: In] set; }
        [DispId(0x1b)]
        Search_TimeOperatorValues TimeOperator { [DispId(0x1b)] get; [DispId(0x1b)] [param: In] set; }
        [DispId(0x1c)]
        string TimeValue { [DispId(0x1c)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x1c)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(0x1d)]
        SearchItem_EditTypes GetTimeOperatorEditType();
        /// <summary>
        /// 30 is decimal for 0x1e, which sits between 0x1d and 0x1f.
        /// </summary>
        [DispId(30)]
        SearchItem_EditTypes GetTimeValueEditType();
        /// <summary>
        /// Declared as int, not bool, like CaseSensitive and IncludePreviousVersions, so it is
        /// marshalled as a plain 32-bit integer and no VARIANT_BOOL conversion takes place.
        /// </summary>
        [DispId(0x1f)]
        int SearchInSubFolder { [DispId(0x1f)] get; [DispId(0x1f)] [param: In] set; }
        [DispId(0x20)]
        string SearchFolder { [DispId(0x20)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x20)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(0x21)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetSearchChunks();
        /// <summary>
        /// FileName takes 0x22, the next DispId after GetSearchChunks (0x21), which makes it the
        /// last member.
        /// </summary>
        [DispId(0x22)]
        string FileName { [DispId(0x22)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x22)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
    }
}
