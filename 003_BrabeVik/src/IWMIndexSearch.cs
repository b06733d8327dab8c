/*
 * Declares a COM interface that managed code does not implement: objects come from an existing
 * component, and a cast to this type asks that component for the interface by its Guid. Its
 * members clear, set and read a search value carried as a VARIANT, load, save and delete profiles
 * named by a file name and a format, and return list and item collections as COM interface
 * pointers. Each member carries a DispId, so late-bound IDispatch callers reach the same operation
 * by number. It builds on IWMSRCH and is extended by IWMIndexSearch2.
 */
namespace BrabeVik {
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// ComImport makes calls go through a runtime-callable wrapper, and the order in which members
    /// are declared fixes the vtable slot each early-bound call uses, so reordering or inserting
    /// members shifts every later slot.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("BAA464C4-88B0-11D4-B3FA-0001021F035F")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4160)))]
    public interface IWMIndexSearch : BrabeVik.IWMSRCH {
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        void ClearSearch();
        
        /// <summary>
        /// newVal is marshalled as a VARIANT whose type follows the managed value passed, so a
        /// string arrives as VT_BSTR and an int as VT_I4.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        void SetSearch([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object newVal);
        
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object GetSearch();
        
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMSearchProfiles GetSearchProfiles([System.Runtime.InteropServices.In()] BrabeVik.SearchProfile_Format lFormat);
        
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        void LoadSearchProfile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string szFileName);
        
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SaveSearchProfile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string szFileName, [System.Runtime.InteropServices.In()] BrabeVik.SearchProfile_Format lFormat);
        
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        void DeleteSearchProfile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string szFileName);
        
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMListItems GetObjectTypeListItems();
        
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMListItems GetOftenUsedIndexListItems();
        
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMListItems GetTypeDependentIndexListItems();
        
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMListItems GetAvailableIndexListItems();
        
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMListItems GetDateTimeIndexListItems();
        
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMListItems GetFulltextIndexListItems();
        
        /// <summary>
        /// The DispIds declared here are 7 to 9, 11 to 14 and 17 to 23; IWMIndexSearch2 gives 10,
        /// 15 and 16 to properties, so those numbers cannot be reused here for other members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMSearchItems GetSearchItems();
    }
}
