/*
 * Declares managed wrappers for three COM classes, so .NET code can create and call them: a list
 * of keyed string items, a search controller that works on a profile path, and a field object that
 * reports layout, type, flag and value data. Each class is marked ComImport with a GUID, so
 * constructing one asks COM for an instance of that registered class. Every member is an extern
 * InternalCall with no managed body, so the runtime forwards each call to the native object and
 * converts the arguments as the MarshalAs and In attributes direct. The types connect through
 * return values: the search controller returns column headers, and the field class returns
 * WMListItems collections. Those collections give single items through Item and can be walked with
 * foreach through GetEnumerator. The field class answers through three interfaces at once, with
 * public members for the first and explicit copies for the second and third, so what a caller can
 * reach depends on the type of the reference it holds.
 */
namespace BrabeVik {
    
    
    /// <summary>
    /// TypeLibType 2 marks this class as creatable. ClassInterface 0 (None) means no extra class
    /// interface is generated, so callers work through the implemented interfaces or these members.
    /// The ComSourceInterfaces string is a list of event source interface names, separated and
    /// ended by null characters, and it is what lets handlers attach through
    /// _IWMListItemsEvents_Event. DefaultMember names Item, so languages that honor default members
    /// can index the object directly. C# callers still write Item(lIndex).
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ComSourceInterfacesAttribute("BrabeVik._IWMListItemsEvents\0\0")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.GuidAttribute("564AF538-894F-11D4-B3FB-0001021F035F")]
    [System.Reflection.DefaultMemberAttribute("Item")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(((short)(0)))]
    public class WMListItemsClass : BrabeVik.IWMListItems, BrabeVik.WMListItems, BrabeVik._IWMListItemsEvents_Event, System.Collections.IEnumerable {
        
        /// <summary>
        /// DispId 0 is the dispatch id of the default member, matching the DefaultMember attribute,
        /// so late-bound callers that invoke the object with no member name reach this method. The
        /// item comes back as a COM interface pointer wrapped in a runtime callable wrapper.
        /// Because the method has no PreserveSig, a failing HRESULT from the native side, for
        /// example for a bad index, surfaces as a COMException instead of a null result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern BrabeVik.WMListItem Item([System.Runtime.InteropServices.In()] int lIndex);
        
        /// <summary>
        /// Sends an integer key and a string to the native list, with the string converted to a
        /// BSTR. A null managed string arrives as a null BSTR, not as an empty one. Whether a
        /// repeated key replaces an entry or adds a second one is decided by the native object, not
        /// here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern void AddItem(int lKey, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string aStr);
        
        /// <summary>
        /// DispId -4 is the standard DISPID_NEWENUM id. TypeLibFunc 1 marks the function as
        /// restricted, which hides it from late-bound browsing. The native object hands back an
        /// IEnumVARIANT, and EnumeratorToEnumVariantMarshaler wraps it as an IEnumerator. This is
        /// what lets foreach walk the class through IEnumerable. Each element comes out typed as
        /// object, so the caller must cast it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler" +
            ", CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11" +
            "d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// WMOSearchController Class
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("7CC21865-BEBF-11D4-B437-0001021F035F")]
    [System.Runtime.InteropServices.ComSourceInterfacesAttribute("BrabeVik._IWMOSearchControllerEvents\0\0")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(((short)(0)))]
    public class WMOSearchControllerClass : BrabeVik.IWMOSearchController, BrabeVik.WMOSearchController, BrabeVik._IWMOSearchControllerEvents_Event {
        
        /// <summary>
        /// Sends the path as an input-only BSTR and returns nothing. A failure shows up only as a
        /// COMException from a failing HRESULT. Any other outcome stays inside the native
        /// controller or comes back through its event interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern void CheckSearchProfile([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string szPath);
        
        /// <summary>
        /// Returns a WMColumnHeaders interface pointer wrapped in a runtime callable wrapper. The
        /// wrapper holds a COM reference until it is collected or released with
        /// Marshal.ReleaseComObject, so each call may produce a separate wrapper that holds its own
        /// reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern BrabeVik.WMColumnHeaders GetColumnHeaders();
        
        /// <summary>
        /// Takes the same kind of input-only BSTR path as CheckSearchProfile. No order between the
        /// two calls is enforced on the managed side, so any required sequence is up to the native
        /// controller.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        public virtual extern void AddSettingsSectionToProfile([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string szPath);
    }
    
    /// <summary>
    /// WMObjectTypeField Class
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("2A86F887-B616-11D4-B42F-0001021F035F")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(((short)(0)))]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComSourceInterfacesAttribute("BrabeVik._IWMObjectTypeFieldEvents\0\0")]
    public class WMObjectTypeFieldClass : BrabeVik.IWMObjectTypeField, BrabeVik.WMObjectTypeField, BrabeVik._IWMObjectTypeFieldEvents_Event, BrabeVik.IWMObjectTypeField2, BrabeVik.IWMObjectTypeField3 {
        
        /// <summary>
        /// The public members from here on implicitly implement the matching IWMObjectTypeField
        /// members. The explicit copies further down take the slots of IWMObjectTypeField2 and
        /// IWMObjectTypeField3. This method returns a WMListItems collection, the type wrapped
        /// above by WMListItemsClass, so its entries can be read with Item or foreach.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern BrabeVik.WMListItems GetValueListItems();
        
        /// <summary>
        /// Name and column name each come back as a BSTR converted to a managed string. A null BSTR
        /// becomes a null reference, so callers that compare or concatenate should allow for null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetName();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetColumnName();
        
        /// <summary>
        /// Returns an ObjectTypeSearch_FieldClass value with no MarshalAs attribute, so the default
        /// interop conversion for that type applies.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        public virtual extern BrabeVik.ObjectTypeSearch_FieldClass GetClass();
        
        /// <summary>
        /// GetPosX, GetPosY, GetSizeX and GetSizeY each return a plain 32-bit int. No unit, origin
        /// or range check is applied on the managed side, so the values reach the caller exactly as
        /// the native object reports them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        public virtual extern int GetPosX();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern int GetPosY();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern int GetSizeX();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern int GetSizeY();
        
        /// <summary>
        /// GetStyle and GetExtendedStyle return raw ints. Any bit meaning is left to the caller,
        /// and nothing here masks or validates the value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern int GetStyle();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        public virtual extern int GetExtendedStyle();
        
        /// <summary>
        /// The tab order comes back as a raw int, with no range check on this side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        public virtual extern int GetTabOrder();
        
        /// <summary>
        /// Pane name and caption are BSTR-marshalled strings, with the same null handling as
        /// GetName.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetPaneName();
        
        /// <summary>
        /// GetCaption takes no argument. GetCaptionEx further down adds the bTranslated switch.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetCaption();
        
        /// <summary>
        /// GetVTType and GetPDType each return an int taken over unchanged from the native object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        public virtual extern int GetVTType();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        public virtual extern int GetPDType();
        
        /// <summary>
        /// The tab page index is a raw int. Nothing here says whether it counts from zero or from
        /// one.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        public virtual extern int GetTabPageIndex();
        
        /// <summary>
        /// Four numbered integer slots use consecutive DispIds 20 to 23 and are followed by four
        /// string slots at 24 to 27. Each read is a separate native call, so reading all eight
        /// slots crosses the COM boundary eight times.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        public virtual extern int GetIntegerData00();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        public virtual extern int GetIntegerData01();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        public virtual extern int GetIntegerData02();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        public virtual extern int GetIntegerData03();
        
        /// <summary>
        /// Each string slot is marshalled as a BSTR, so an unset slot that the native side returns
        /// as a null BSTR reaches the caller as null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetStringData00();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetStringData01();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetStringData02();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetStringData03();
        
        /// <summary>
        /// bool returns on these COM methods use the default interop conversion through
        /// VARIANT_BOOL, in which 0 becomes false. The same applies to GetMustField, GetReadOnly
        /// and GetWriteOnce below.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        public virtual extern bool GetEditable();
        
        /// <summary>
        /// The length comes back as a plain int with no unit or bound applied here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        public virtual extern int GetLength();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        public virtual extern bool GetMustField();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(31)]
        public virtual extern bool GetReadOnly();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        public virtual extern bool GetWriteOnce();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(33)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetCaptionEx([System.Runtime.InteropServices.In()] bool bTranslated = false);
        
        /// <summary>
        /// From here on, the IWMObjectTypeField2 members are explicit implementations, reachable
        /// only through a reference typed as IWMObjectTypeField2. They repeat the getters above but
        /// bind to that interface's own slots. Value is a read-write string exchanged as a BSTR in
        /// both directions, and this class has no public counterpart for it.
        /// </summary>
        extern string BrabeVik.IWMObjectTypeField2.Value {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Calls through an IWMObjectTypeField2 reference land here instead of on the public
        /// GetValueListItems, though both reach the same native object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        extern BrabeVik.WMListItems BrabeVik.IWMObjectTypeField2.GetValueListItems();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField2.GetName();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField2.GetColumnName();
        
        /// <summary>
        /// Same return type as the public GetClass, again with no MarshalAs attribute, so the
        /// default conversion applies.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern BrabeVik.ObjectTypeSearch_FieldClass BrabeVik.IWMObjectTypeField2.GetClass();
        
        /// <summary>
        /// The position, size, style and tab-order getters in this block return the same plain ints
        /// as their public counterparts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetPosX();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetPosY();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetSizeX();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetSizeY();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetStyle();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetExtendedStyle();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetTabOrder();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField2.GetPaneName();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField2.GetCaption();
        
        /// <summary>
        /// VarValue carries the value as a VARIANT, which is what UnmanagedType.Struct means on an
        /// object. The setter converts its argument by runtime type, for example an int to VT_I4
        /// and a string to VT_BSTR, and null to VT_EMPTY. The getter returns the boxed managed
        /// equivalent, which callers must cast.
        /// </summary>
        extern object BrabeVik.IWMObjectTypeField2.VarValue {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Read-write property that holds a WMListItems collection. The setter passes the
        /// collection across as an input-only interface pointer, so an instance taken from a
        /// getter, or a WMListItemsClass object, can be handed straight back.
        /// </summary>
        extern BrabeVik.WMListItems BrabeVik.IWMObjectTypeField2.VectorStrValues {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Same raw int results as the public GetVTType and GetPDType, reached only through
        /// IWMObjectTypeField2.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetVTType();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetPDType();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetTabPageIndex();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetIntegerData00();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetIntegerData01();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetIntegerData02();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetIntegerData03();
        
        /// <summary>
        /// String slots in this block use the same BSTR conversion, and the same null handling, as
        /// the public GetStringData methods.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField2.GetStringData00();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField2.GetStringData01();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField2.GetStringData02();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField2.GetStringData03();
        
        /// <summary>
        /// Same VARIANT_BOOL conversion as the public flag getters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool BrabeVik.IWMObjectTypeField2.GetEditable();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField2.GetLength();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool BrabeVik.IWMObjectTypeField2.GetMustField();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool BrabeVik.IWMObjectTypeField2.GetReadOnly();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool BrabeVik.IWMObjectTypeField2.GetWriteOnce();
        
        /// <summary>
        /// Explicit implementations can be called only through the interface, so the default a
        /// caller gets comes from the IWMObjectTypeField2 declaration. The default written here
        /// does not affect callers.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField2.GetCaptionEx([System.Runtime.InteropServices.In()] bool bTranslated = false);
        
        /// <summary>
        /// Public virtual with no DispId attribute, and it returns the flags as one raw int.
        /// IWMObjectTypeField3 also exposes GetFlags through an explicit implementation near the
        /// end of the class.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int GetFlags();
        
        /// <summary>
        /// The IWMObjectTypeField3 block repeats the IWMObjectTypeField2 members with the same
        /// marshalling, so a caller holding either interface reads the same native object. After
        /// the repeated members it adds three read-only bool properties and GetFlags.
        /// </summary>
        extern string BrabeVik.IWMObjectTypeField3.Value {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        extern BrabeVik.WMListItems BrabeVik.IWMObjectTypeField3.GetValueListItems();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField3.GetName();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField3.GetColumnName();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern BrabeVik.ObjectTypeSearch_FieldClass BrabeVik.IWMObjectTypeField3.GetClass();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetPosX();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetPosY();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetSizeX();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetSizeY();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetStyle();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetExtendedStyle();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetTabOrder();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField3.GetPaneName();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField3.GetCaption();
        
        /// <summary>
        /// Same VARIANT conversion as IWMObjectTypeField2.VarValue: the managed value's runtime
        /// type decides the variant type on the way in, and callers cast what comes back.
        /// </summary>
        extern object BrabeVik.IWMObjectTypeField3.VarValue {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Same interface-pointer exchange as IWMObjectTypeField2.VectorStrValues, so a collection
        /// read through one interface can be set through the other.
        /// </summary>
        extern BrabeVik.WMListItems BrabeVik.IWMObjectTypeField3.VectorStrValues {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Raw int results again, now bound to the IWMObjectTypeField3 slots.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetVTType();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetPDType();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetTabPageIndex();
        
        /// <summary>
        /// The four integer slots, then the four string slots, repeat the public ones with the same
        /// types. Each read is still a separate native call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetIntegerData00();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetIntegerData01();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetIntegerData02();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetIntegerData03();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField3.GetStringData00();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField3.GetStringData01();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField3.GetStringData02();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField3.GetStringData03();
        
        /// <summary>
        /// Flag getters use the default VARIANT_BOOL conversion, in which 0 becomes false.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool BrabeVik.IWMObjectTypeField3.GetEditable();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetLength();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool BrabeVik.IWMObjectTypeField3.GetMustField();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool BrabeVik.IWMObjectTypeField3.GetReadOnly();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool BrabeVik.IWMObjectTypeField3.GetWriteOnce();
        
        /// <summary>
        /// As with IWMObjectTypeField2, the default that callers get comes from the
        /// IWMObjectTypeField3 declaration, since this member can be called only through that
        /// interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string BrabeVik.IWMObjectTypeField3.GetCaptionEx([System.Runtime.InteropServices.In()] bool bTranslated = false);
        
        /// <summary>
        /// bShowInIndexPropertyPage, bShowInSearch and bSingleInstance are get-only here, so
        /// through this wrapper these settings can be read but not changed.
        /// </summary>
        extern bool BrabeVik.IWMObjectTypeField3.bShowInIndexPropertyPage {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        extern bool BrabeVik.IWMObjectTypeField3.bShowInSearch {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        extern bool BrabeVik.IWMObjectTypeField3.bSingleInstance {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Returns the same kind of raw int as the public GetFlags, for calls made through an
        /// IWMObjectTypeField3 reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int BrabeVik.IWMObjectTypeField3.GetFlags();
        
        /// <summary>
        /// Unlike GetCaptionEx, bTranslated has no default here, so every caller must pass true or
        /// false. The name comes back as a BSTR-marshalled string, with the same null handling as
        /// GetName.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetName2([System.Runtime.InteropServices.In()] bool bTranslated);
    }
}
