/*
 * Declares a managed view of an unmanaged COM dual interface for a quick-search component, so .NET
 * code can set and read search criteria, load, save and delete search profiles, and fetch lists of
 * selectable items. No member has a managed body: the runtime forwards each call through COM, by
 * vtable slot in declaration order for early-bound callers or by DispId through IDispatch for
 * late-bound ones. Strings cross as BSTRs, object values as VARIANTs, and list results come back
 * as interface pointers wrapped in runtime callable wrappers.
 */
namespace BrabeVik
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport makes this a description of an existing COM interface identified by the Guid; the
    /// CLR never implements it. TypeLibType 4160 is FDual plus FDispatchable (0x40 + 0x1000), so
    /// the object is reachable both through its vtable and through IDispatch. Because the vtable is
    /// early-bound, member order must match the unmanaged layout: moving or inserting a member
    /// shifts every later slot.
    /// </summary>
    [ComImport, Guid("EBF2C9D1-9058-41C1-9306-3FACC4300EBC"), TypeLibType(4160)]
    public interface IWMQuickSearch6 : IWMQuickSearch5
    {
        /// <summary>
        /// The property and both accessors carry the same DispId because COM exposes the getter and
        /// setter as propget and propput under one id. MarshalAs Struct sends the value as a
        /// VARIANT, so the managed object must be a type the marshaler can convert.
        /// </summary>
        [DispId(1)]
        object WMSession { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [param: MarshalAs(UnmanagedType.Struct), In] set; }
        [DispId(2)]
        int WMEntity { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [param: In] set; }
        [DispId(3)]
        int LCID { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] [param: In] set; }
        [DispId(4)]
        int CaseSensitive { [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [param: In] set; }
        [DispId(5)]
        int IncludePreviousVersions { [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] [param: In] set; }
        [DispId(6)]
        int ObjectType { [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
        void ClearSearch();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
        void SetSearch([MarshalAs(UnmanagedType.Struct), In] object newVal);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetSearch();
        /// <summary>
        /// On set the managed string is copied into a new BSTR; on get the returned BSTR is
        /// converted to a managed string and freed by the marshaler.
        /// </summary>
        [DispId(10)]
        string SearchProfilePath { [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        /// <summary>
        /// The enum argument is passed as its underlying integer, and the returned interface
        /// pointer is wrapped in a runtime callable wrapper that holds a COM reference until it is
        /// collected or released.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMSearchProfiles GetSearchProfiles([In] SearchProfile_Format lFormat);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
        void LoadSearchProfile([MarshalAs(UnmanagedType.BStr), In] string szFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SaveSearchProfile([MarshalAs(UnmanagedType.BStr), In] string szFileName, [In] SearchProfile_Format lFormat);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(14)]
        void DeleteSearchProfile([MarshalAs(UnmanagedType.BStr), In] string szFileName);
        [DispId(15)]
        string UserFilterFullname { [MethodImpl(MethodImplOptions.InternalCall), DispId(15)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(15)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        /// <summary>
        /// Ids switch to hex here but stay consecutive: 0x10 is 16, right after 15, and the decimal
        /// 20 and 30 below are 0x14 and 0x1e, filling their places in the run.
        /// </summary>
        [DispId(0x10)]
        string UserFilterDomain { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        /// <summary>
        /// Each of these getters returns a fresh wrapper around a WMListItems interface pointer;
        /// the managed side does not own or cache the list.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetObjectTypeListItems();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x12)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetSearchTextListItems();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x13)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetSearchInListItems();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(20)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetAuthorListItems();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x15)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetTimeColumnListItems();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x16)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetTimeOperatorListItems();
        [DispId(0x17)]
        string SearchText { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x17)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x17)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        /// <summary>
        /// Enum-typed properties cross as plain integers with no range check, so a value outside
        /// the declared members passes through unchanged in both directions.
        /// </summary>
        [DispId(0x18)]
        QuickSearch_SearchInValues SearchIn { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x18)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x18)] [param: In] set; }
        [DispId(0x19)]
        string Authors { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x19)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x19)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(0x1a)]
        int TimeColumn { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1a)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1a)] [param: In] set; }
        [DispId(0x1b)]
        Search_TimeOperatorValues TimeOperator { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1b)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1b)] [param: In] set; }
        [DispId(0x1c)]
        string TimeValue { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1c)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1c)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        /// <summary>
        /// The enum return needs no MarshalAs because an enum is blittable as its underlying
        /// integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1d)]
        SearchItem_EditTypes GetTimeOperatorEditType();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(30)]
        SearchItem_EditTypes GetTimeValueEditType();
        [DispId(0x1f)]
        int SearchInSubFolder { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1f)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1f)] [param: In] set; }
        [DispId(0x20)]
        string SearchFolder { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x20)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x20)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x21)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetSearchChunks();
        [DispId(0x22)]
        string FileName { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x22)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x22)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(0x23)]
        int SettingFlag { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x23)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x23)] [param: In] set; }
        [DispId(0x24)]
        int QuickSearchFlags { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x24)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x24)] [param: In] set; }
        [DispId(0x25)]
        int ExSettings { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x25)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x25)] [param: In] set; }
        [DispId(0x26)]
        string ServerName { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x26)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x26)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        /// <summary>
        /// Ids jump from 0x26 to 0x2d, but the vtable slot still follows declaration order: this
        /// method sits in the slot right after ServerName's setter even though late-bound callers
        /// reach it by id 45.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x2d)]
        SearchItem_EditTypes GetTimeValueEditType2();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x2e)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetSearchInIndexListItems();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x2f)]
        void GetTimePreSelectValues();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x30)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetExtendedIndicesListItems();
        /// <summary>
        /// This is the final vtable slot of the interface; any member added here changes no earlier
        /// slot only if it goes after this one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x31)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetSearchInIndexListColumnItems();
    }
}
