#pragma warning disable 1591

using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace BrabeVik
{

    /// <summary>
    /// Because of ClassInterfaceType.None, no class interface is generated, so COM is reached only
    /// through the listed interfaces. ComSourceInterfaces lets callers attach .NET event handlers
    /// through the _IWMObjectTypeFieldsEvents_Event interface. DefaultMember makes Item the default
    /// member for late-bound and Visual Basic callers, but it gives C# callers no indexer.
    /// </summary>
    [ComImport()]
    [Guid("2A86F88A-B616-11D4-B42F-0001021F035F")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComSourceInterfaces("BrabeVik._IWMObjectTypeFieldsEvents\0\0")]
    [DefaultMember("Item")]
    public class WMObjectTypeFieldsClass : IWMObjectTypeFields, WMObjectTypeFields, _IWMObjectTypeFieldsEvents_Event, IWMObjectTypeFields2, System.Collections.IEnumerable
    {
        /// <summary>
        /// DispId(0) is DISPID_VALUE, the dispatch default member. The component decides how
        /// indexes are counted and which ones are valid, and a failing HRESULT from it reaches the
        /// caller as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern WMObjectTypeField Item([In] int lIndex);
        /// <summary>
        /// DispId(-4) is DISPID_NEWENUM. The custom marshaler wraps the component's IEnumVARIANT as
        /// an IEnumerator, which is how this class satisfies System.Collections.IEnumerable and
        /// works with foreach. TypeLibFunc value 1 is FRestricted, which hides the method from type
        /// library browsers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        /// <summary>
        /// The pattern string goes across as a BSTR, and the result is a single typed field;
        /// compare ItemsByPattern, which returns a variant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern WMObjectTypeField ItemByPattern([In, MarshalAs(UnmanagedType.BStr)] string szIndex);
        /// <summary>
        /// These explicit IWMObjectTypeFields2 members run only when the object is used through
        /// that interface. The runtime dispatches them through that interface's own vtable on the
        /// same COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern WMObjectTypeField IWMObjectTypeFields2.Item([In] int lIndex);
        /// <summary>
        /// The class exposes no public Count, so code that needs the number of fields must cast to
        /// IWMObjectTypeFields2.
        /// </summary>
        extern int IWMObjectTypeFields2.Count { [MethodImpl(MethodImplOptions.InternalCall)]get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        extern System.Collections.IEnumerator IWMObjectTypeFields2.GetEnumerator();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern WMObjectTypeField IWMObjectTypeFields2.ItemByPattern([In, MarshalAs(UnmanagedType.BStr)] string szIndex);
        /// <summary>
        /// The result is a VARIANT marshaled as object. Its runtime type is set by the component,
        /// so callers must test it before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object ItemsByPattern([In, MarshalAs(UnmanagedType.BStr)] string szPattern);
    }

    /// <summary>
    /// Follows the same wrapper pattern as the fields class, but it implements three numbered
    /// search interfaces. It has no DefaultMember and does not implement IEnumerable.
    /// </summary>
    [ComImport()]
    [ComSourceInterfaces("BrabeVik._IWMObjectTypeSearchEvents\0\0")]
    [Guid("BAA464C8-88B0-11D4-B3FA-0001021F035F")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class WMObjectTypeSearchClass : IWMObjectTypeSearch, WMObjectTypeSearch, _IWMObjectTypeSearchEvents_Event, IWMObjectTypeSearch2, IWMObjectTypeSearch3
    {
        /// <summary>
        /// Clearing acts on the search state held inside the COM object, which is the same state
        /// that SetSearch writes and GetSearch reads.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        public virtual extern void ClearSearch();
        /// <summary>
        /// The argument is marshaled as a VARIANT using the standard conversions: a string becomes
        /// VT_BSTR, an int becomes VT_I4, and a managed array becomes a SAFEARRAY. The shape the
        /// component accepts is decided on its side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(8)]
        public virtual extern void SetSearch([In, MarshalAs(UnmanagedType.Struct)] object newVal);
        /// <summary>
        /// Returns the search state as a VARIANT converted back to a managed object, so the caller
        /// must inspect its type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(9)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetSearch();
        /// <summary>
        /// The SearchProfile_Format enum value is passed to COM as its underlying integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern WMSearchProfiles GetSearchProfiles([In] SearchProfile_Format lFormat);
        /// <summary>
        /// The file name goes across as a BSTR, and any failing HRESULT from loading surfaces as an
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(12)]
        public virtual extern void LoadSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        /// <summary>
        /// Takes the same format enum that GetSearchProfiles accepts and returns a BSTR converted
        /// to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(13)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string SaveSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName, [In] SearchProfile_Format lFormat);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(14)]
        public virtual extern void DeleteSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        /// <summary>
        /// Returns a COM interface pointer wrapped in a runtime-callable wrapper for WMListItems.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(17)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern WMListItems GetObjectTypeListItems();
        /// <summary>
        /// Returns the field collection as the WMObjectTypeFields interface. Enumerating it or
        /// reading its count depends on which interfaces the returned object supports.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(18)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern WMObjectTypeFields GetObjectTypeFields();
        /// <summary>
        /// WMSession and the properties that follow exist only as explicit implementations. Code
        /// holding a WMObjectTypeSearchClass must cast to IWMObjectTypeSearch2 or
        /// IWMObjectTypeSearch3 to read or set them. This one is marshaled as a VARIANT in both
        /// directions.
        /// </summary>
        extern object IWMObjectTypeSearch2.WMSession
        {
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [param: In]
            [param: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// These settings are declared as int rather than bool, so each one crosses as a 32-bit
        /// integer, and the component defines what a nonzero value means.
        /// </summary>
        extern int IWMObjectTypeSearch2.WMEntity { [MethodImpl(MethodImplOptions.InternalCall)]get; [param: In][MethodImpl(MethodImplOptions.InternalCall)]set; }

        extern int IWMObjectTypeSearch2.LCID { [MethodImpl(MethodImplOptions.InternalCall)]get; [param: In][MethodImpl(MethodImplOptions.InternalCall)]set; }

        extern int IWMObjectTypeSearch2.CaseSensitive { [MethodImpl(MethodImplOptions.InternalCall)]get; [param: In][MethodImpl(MethodImplOptions.InternalCall)]set; }

        extern int IWMObjectTypeSearch2.IncludePreviousVersions { [MethodImpl(MethodImplOptions.InternalCall)]get; [param: In][MethodImpl(MethodImplOptions.InternalCall)]set; }

        extern int IWMObjectTypeSearch2.ObjectType { [MethodImpl(MethodImplOptions.InternalCall)]get; [param: In][MethodImpl(MethodImplOptions.InternalCall)]set; }

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IWMObjectTypeSearch2.ClearSearch();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IWMObjectTypeSearch2.SetSearch([In, MarshalAs(UnmanagedType.Struct)] object newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        extern object IWMObjectTypeSearch2.GetSearch();
        /// <summary>
        /// The path is marshaled as a BSTR in both directions, under the same conversion rules as
        /// the profile file names.
        /// </summary>
        extern string IWMObjectTypeSearch2.SearchProfilePath
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern WMSearchProfiles IWMObjectTypeSearch2.GetSearchProfiles([In] SearchProfile_Format lFormat);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IWMObjectTypeSearch2.LoadSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IWMObjectTypeSearch2.SaveSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName, [In] SearchProfile_Format lFormat);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IWMObjectTypeSearch2.DeleteSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        /// <summary>
        /// The user filter name and domain are separate BSTR properties on this interface and can
        /// be set independently.
        /// </summary>
        extern string IWMObjectTypeSearch2.UserFilterFullname
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        extern string IWMObjectTypeSearch2.UserFilterDomain
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern WMListItems IWMObjectTypeSearch2.GetObjectTypeListItems();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern WMObjectTypeFields IWMObjectTypeSearch2.GetObjectTypeFields();
        /// <summary>
        /// This public method can be called directly on the class. The explicit
        /// IWMObjectTypeSearch3.GetSearchChunks below is reached only through that interface and is
        /// dispatched through its vtable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetSearchChunks();
        /// <summary>
        /// IWMObjectTypeSearch3 repeats the members of IWMObjectTypeSearch2, and each needs its own
        /// explicit implementation because each COM interface has a separate vtable. Removing one
        /// would break calls made through that interface.
        /// </summary>
        extern object IWMObjectTypeSearch3.WMSession
        {
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [param: In]
            [param: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        extern int IWMObjectTypeSearch3.WMEntity { [MethodImpl(MethodImplOptions.InternalCall)]get; [param: In][MethodImpl(MethodImplOptions.InternalCall)]set; }

        extern int IWMObjectTypeSearch3.LCID { [MethodImpl(MethodImplOptions.InternalCall)]get; [param: In][MethodImpl(MethodImplOptions.InternalCall)]set; }

        extern int IWMObjectTypeSearch3.CaseSensitive { [MethodImpl(MethodImplOptions.InternalCall)]get; [param: In][MethodImpl(MethodImplOptions.InternalCall)]set; }

        extern int IWMObjectTypeSearch3.IncludePreviousVersions { [MethodImpl(MethodImplOptions.InternalCall)]get; [param: In][MethodImpl(MethodImplOptions.InternalCall)]set; }

        extern int IWMObjectTypeSearch3.ObjectType { [MethodImpl(MethodImplOptions.InternalCall)]get; [param: In][MethodImpl(MethodImplOptions.InternalCall)]set; }

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IWMObjectTypeSearch3.ClearSearch();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IWMObjectTypeSearch3.SetSearch([In, MarshalAs(UnmanagedType.Struct)] object newVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        extern object IWMObjectTypeSearch3.GetSearch();
        extern string IWMObjectTypeSearch3.SearchProfilePath
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern WMSearchProfiles IWMObjectTypeSearch3.GetSearchProfiles([In] SearchProfile_Format lFormat);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IWMObjectTypeSearch3.LoadSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IWMObjectTypeSearch3.SaveSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName, [In] SearchProfile_Format lFormat);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IWMObjectTypeSearch3.DeleteSearchProfile([In, MarshalAs(UnmanagedType.BStr)] string szFileName);
        extern string IWMObjectTypeSearch3.UserFilterFullname
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        extern string IWMObjectTypeSearch3.UserFilterDomain
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern WMListItems IWMObjectTypeSearch3.GetObjectTypeListItems();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern WMObjectTypeFields IWMObjectTypeSearch3.GetObjectTypeFields();

        /// <summary>
        /// SearchInSubFolder and SearchFolder are declared only on IWMObjectTypeSearch3, so code
        /// that uses them must cast to that interface.
        /// </summary>
        extern int IWMObjectTypeSearch3.SearchInSubFolder { [MethodImpl(MethodImplOptions.InternalCall)]get; [param: In][MethodImpl(MethodImplOptions.InternalCall)]set; }

        extern string IWMObjectTypeSearch3.SearchFolder
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// This is the IWMObjectTypeSearch3 route to the same component method that the public
        /// GetSearchChunks exposes, and it also returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IWMObjectTypeSearch3.GetSearchChunks();
    }
}
