/*
 * Declares a COM interface that lets managed code drive an unmanaged search object: reading and
 * writing search criteria, handling saved search profiles, and fetching lists of choices for each
 * criterion. Each call crosses into native code, and the runtime converts arguments and results to
 * VARIANT, BSTR or interface pointers as the attributes specify. Properties and methods share one
 * state on the native object, so values set here are what GetSearch, SaveSearchProfile and
 * GetSearchChunks later read back. Because it extends IWMQuickSearch, an object cast to this
 * interface also exposes the base members.
 */
namespace BrabeVik {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport means no managed class implements this interface: the runtime forwards calls to a
    /// native object. For such interfaces the declaration order sets the vtable slot of each
    /// member, so reordering, inserting or removing members changes which native function a call
    /// reaches. The GUID is the interface identifier used when casting a COM object to this type,
    /// so it must match the native definition exactly.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4160)))]
    [System.Runtime.InteropServices.GuidAttribute("E1B57990-28D0-11D5-B3F2-00010207B3F0")]
    public interface IWMQuickSearch2 : BrabeVik.IWMQuickSearch {
        
        /// <summary>
        /// Marshalled as VARIANT in both directions, so any value a VARIANT can carry may appear
        /// here, and callers must check its runtime type before casting.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        object WMSession {
            // The getter and setter share dispatch id 1, as a late-bound IDispatch caller selects
            // get or put for one id by the invoke flags rather than by separate ids.
            [System.Runtime.InteropServices.DispIdAttribute(1)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            // InAttribute marks the value as passed into the native object only, so changes the
            // callee makes to it are not copied back.
            [System.Runtime.InteropServices.DispIdAttribute(1)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// A plain 32-bit integer with no MarshalAs, passed by value, so no conversion beyond
        /// copying the number takes place.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        int WMEntity {
            [System.Runtime.InteropServices.DispIdAttribute(2)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(2)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Like the other integer properties, this takes no range check on the managed side, so a
        /// value the native object rejects will fail there.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        int LCID {
            [System.Runtime.InteropServices.DispIdAttribute(3)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(3)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Declared as int rather than bool, so callers pass a 32-bit number and the native side
        /// decides how nonzero values are read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        int CaseSensitive {
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Same integer marshalling as CaseSensitive, and the same rule about nonzero values holds.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        int IncludePreviousVersions {
            [System.Runtime.InteropServices.DispIdAttribute(5)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(5)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// An int rather than an enum, so any 32-bit value reaches the native object unchecked.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        int ObjectType {
            [System.Runtime.InteropServices.DispIdAttribute(6)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(6)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        // Methods
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        void ClearSearch();
        
        /// <summary>
        /// The argument travels as a VARIANT, so whatever object GetSearch returned can be handed
        /// back here to restore that state.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        void SetSearch([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object newVal);
        
        /// <summary>
        /// Returns the current search as a VARIANT, which the caller receives as a boxed managed
        /// object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object GetSearch();
        
        /// <summary>
        /// Strings here travel as BSTR: the runtime allocates a BSTR for the set value and frees
        /// the one the getter returns after copying it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        string SearchProfilePath {
            [System.Runtime.InteropServices.DispIdAttribute(10)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(10)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// The format enum is passed by value as a number, and the result comes back as an
        /// interface pointer wrapped in a runtime-callable wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMSearchProfiles GetSearchProfiles([System.Runtime.InteropServices.InAttribute()] BrabeVik.SearchProfile_Format lFormat);
        
        /// <summary>
        /// The file name is sent as a BSTR, so a null string reaches native code as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        void LoadSearchProfile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string szFileName);
        
        /// <summary>
        /// Takes a file name and a format and returns a string that the runtime copies out of the
        /// returned BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SaveSearchProfile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string szFileName, [System.Runtime.InteropServices.InAttribute()] BrabeVik.SearchProfile_Format lFormat);
        
        /// <summary>
        /// Passes only the file name, with no format, unlike the save call above.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        void DeleteSearchProfile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string szFileName);
        
        /// <summary>
        /// BSTR marshalling both ways, matching SearchProfilePath.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        string UserFilterFullname {
            [System.Runtime.InteropServices.DispIdAttribute(15)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(15)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Marshalled the same way as UserFilterFullname, as a separate string property with its
        /// own dispatch id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        string UserFilterDomain {
            [System.Runtime.InteropServices.DispIdAttribute(16)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(16)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// The list getters from here on have no parameters and each returns a fresh interface
        /// pointer, so callers holding several wrappers keep several native references alive until
        /// release.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMListItems GetObjectTypeListItems();
        
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMListItems GetSearchTextListItems();
        
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMListItems GetSearchInListItems();
        
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMListItems GetAuthorListItems();
        
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMListItems GetTimeColumnListItems();
        
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BrabeVik.WMListItems GetTimeOperatorListItems();
        
        /// <summary>
        /// Text set here is converted to a BSTR before it reaches native code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        string SearchText {
            [System.Runtime.InteropServices.DispIdAttribute(23)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(23)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// An enum type, so the value is marshalled as its underlying integer and the runtime does
        /// not check whether it names a defined member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        BrabeVik.QuickSearch_SearchInValues SearchIn {
            [System.Runtime.InteropServices.DispIdAttribute(24)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(24)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Another BSTR property, converted both ways like SearchText.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        string Authors {
            [System.Runtime.InteropServices.DispIdAttribute(25)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(25)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A raw integer, unlike TimeOperator below, which uses an enum type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        int TimeColumn {
            [System.Runtime.InteropServices.DispIdAttribute(26)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(26)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Enum-typed like SearchIn, so undefined numeric values still pass through unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        BrabeVik.Search_TimeOperatorValues TimeOperator {
            [System.Runtime.InteropServices.DispIdAttribute(27)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(27)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Kept as a string rather than a date type, so any formatting or parsing happens on the
        /// native side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        string TimeValue {
            [System.Runtime.InteropServices.DispIdAttribute(28)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(28)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        // Methods
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        BrabeVik.SearchItem_EditTypes GetTimeOperatorEditType();
        
        /// <summary>
        /// Returns an edit-type enum by value, mirroring GetTimeOperatorEditType for the value
        /// field.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        BrabeVik.SearchItem_EditTypes GetTimeValueEditType();
        
        /// <summary>
        /// The last member of the vtable, so new members must be appended after it to keep the
        /// earlier slots in place. Its result is copied out of a BSTR the native object returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(33)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetSearchChunks();
    }
}
