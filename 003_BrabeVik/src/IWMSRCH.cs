namespace BrabeVik
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// Base search interface of IWMQuickSearch, IWMIndexSearch and IWMObjectTypeSearch. It holds the
    /// seven methods that IWMObjectTypeSearch repeats with new (DispIds 7 to 0x0E). The repository
    /// holds no IID for it, so it is declared without ComImport and Guid (the compiler requires a
    /// Guid with ComImport). The shared properties (WMSession, SearchProfilePath ...) are left out:
    /// the classes that implement the gen-1 interfaces have no public properties.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWMSRCH
    {
        [DispId(7)]
        void ClearSearch();
        [DispId(8)]
        void SetSearch([In, MarshalAs(UnmanagedType.Struct)] object newVal);
        [DispId(9)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetSearch();
        [DispId(0x0B)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMSearchProfiles GetSearchProfiles([In] SearchProfile_Format lFormat);
        [DispId(0x0C)]
        void LoadSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        [DispId(0x0D)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SaveSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName, [In] SearchProfile_Format lFormat);
        [DispId(0x0E)]
        void DeleteSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
    }
}
