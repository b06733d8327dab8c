/*
 * Extends IWMIndexSearch with read-write properties and two more methods, and declares every
 * inherited method again, because the vtable of a ComImport interface is laid out only from the
 * members it declares itself, in declaration order. Members appear in ascending DispId order, with
 * properties between the methods, and that order rather than the DispIds fixes the slot of each
 * early-bound call. Properties carry a session value as a VARIANT, several 32-bit integers and
 * several strings as BSTRs. The new methods return a string and one more list collection.
 */
namespace BrabeVik {
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// A cast to this type succeeds only if the component answers a query for this Guid, whether or
    /// not it also supports IWMIndexSearch.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("E1B57991-28D0-11D5-B3F2-00010207B3F0")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4160)))]
    public interface IWMIndexSearch2 : BrabeVik.IWMIndexSearch {
        /// <summary>
        /// The property and both of its accessors share one DispId; COM tells the get call from the
        /// set call by invoke kind, not by number, so one id serves both, while each accessor still
        /// takes its own vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        object WMSession {
            // The getter unpacks the VARIANT into a managed object: an integer variant arrives as
            // a boxed int, and a VT_DISPATCH or VT_UNKNOWN value arrives as a runtime-callable
            // wrapper.
            [System.Runtime.InteropServices.DispId(1)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.InteropServices.DispId(1)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        int WMEntity {
            [System.Runtime.InteropServices.DispId(2)]
            get;
            [System.Runtime.InteropServices.DispId(2)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        int LCID {
            [System.Runtime.InteropServices.DispId(3)]
            get;
            [System.Runtime.InteropServices.DispId(3)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// CaseSensitive and IncludePreviousVersions cross as plain 32-bit ints with no conversion
        /// to bool, so callers pass and compare integer values.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        int CaseSensitive {
            [System.Runtime.InteropServices.DispId(4)]
            get;
            [System.Runtime.InteropServices.DispId(4)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        int IncludePreviousVersions {
            [System.Runtime.InteropServices.DispId(5)]
            get;
            [System.Runtime.InteropServices.DispId(5)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        int ObjectType {
            [System.Runtime.InteropServices.DispId(6)]
            get;
            [System.Runtime.InteropServices.DispId(6)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// From here to GetSearch these repeat IWMIndexSearch's declarations with the same DispIds;
        /// deleting them as duplicates would move every later member up the vtable, and early-bound
        /// calls would reach the wrong method.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        void ClearSearch();
        
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        void SetSearch([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object newVal);
        
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object GetSearch();
        
        /// <summary>
        /// SearchProfilePath takes DispId 10, a number IWMIndexSearch's own declarations skip, and
        /// its place after GetSearch gives it the next slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        string SearchProfilePath {
            [System.Runtime.InteropServices.DispId(10)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispId(10)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// The profile methods take file names as BSTRs and a SearchProfile_Format passed as its
        /// integer value; the BSTR that SaveSearchProfile returns is converted to a managed string
        /// and then freed by the marshaller.
        /// </summary>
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
        
        /// <summary>
        /// UserFilterFullname and UserFilterDomain take DispIds 15 and 16, placed between
        /// DeleteSearchProfile at 14 and GetObjectTypeListItems at 17; assigning null passes a null
        /// BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        string UserFilterFullname {
            [System.Runtime.InteropServices.DispId(15)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispId(15)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        string UserFilterDomain {
            [System.Runtime.InteropServices.DispId(16)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispId(16)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Each list getter returns a wrapper that holds a reference on the component's object
        /// until the wrapper is collected or released with Marshal.ReleaseComObject.
        /// </summary>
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
        
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMSearchItems GetSearchItems();
        
        /// <summary>
        /// ListViewColumnHeaders and ListViewSettings, at DispIds 24 and 25, follow GetSearchItems
        /// and pass a string and an integer through unchanged, with no parsing on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        string ListViewColumnHeaders {
            [System.Runtime.InteropServices.DispId(24)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispId(24)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        int ListViewSettings {
            [System.Runtime.InteropServices.DispId(25)]
            get;
            [System.Runtime.InteropServices.DispId(25)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// The numbering jumps from 25 to 33, so late-bound callers must use 33 and 34, while
        /// early-bound calls depend only on these two members being declared last.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(33)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetSearchChunks();
        
        /// <summary>
        /// Members added after this one leave every existing slot in place, while a member inserted
        /// earlier would shift all the slots after it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(34)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMListItems GetVectorIndexListItems();
    }
}
