/*
 * Declares COM interop views of a native object model: field interfaces that expose a value,
 * layout numbers, type codes and flags, collection interfaces that look fields up by index or
 * string, and a search interface that returns such a collection. Each method is an InternalCall
 * with no managed body. The runtime forwards each call to the COM object, either through its
 * vtable or, when late bound, through IDispatch using the DispId. Derived interfaces repeat
 * inherited members with new so that the declaration order matches the native slot order, and that
 * order and every DispId must stay as written.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Reflection;

namespace BrabeVik
{
	/// <summary>
	/// The interface is both dual and dispatchable, so it can be called through its vtable or by
	/// DispId. Members declared with new hide the same-signature members of IWMObjectTypeField.
	/// </summary>
	[ComImport]
	[Guid("EF859460-FFD3-4317-BD64-FB1E856D1F5B")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IWMObjectTypeField2 : IWMObjectTypeField
	{
		/// <summary>
		/// The value is read and written as a BSTR. Getter and setter share DispId 1, so late-bound
		/// callers see one property with a get and a put.
		/// </summary>
		[DispId(0x00000001)]
		new string Value
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x00000001)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x00000001)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
		/// <summary>
		/// Returns a COM interface pointer, which the runtime wraps as a WMListItems object for the
		/// caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000002)]
		[return: MarshalAs(UnmanagedType.Interface)]
		new WMListItems GetValueListItems();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000003)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetName();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000004)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetColumnName();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000005)]
		new ObjectTypeSearch_FieldClass GetClass();

		/// <summary>
		/// GetPosX, GetPosY, GetSizeX, GetSizeY and the other int getters return a 32-bit value
		/// straight from the native call, with no managed conversion.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000006)]
		new int GetPosX();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000007)]
		new int GetPosY();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000008)]
		new int GetSizeX();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000009)]
		new int GetSizeY();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000A)]
		new int GetStyle();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000B)]
		new int GetExtendedStyle();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000C)]
		new int GetTabOrder();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000D)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetPaneName();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000E)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetCaption();

		/// <summary>
		/// MarshalAs Struct makes this a VARIANT. On get, the returned VARIANT becomes a boxed
		/// managed value, and VT_EMPTY becomes null. On set, the value is packed by its runtime
		/// type, so an int goes over as VT_I4.
		/// </summary>
		[DispId(0x0000000F)]
		new object VarValue
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x0000000F)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x0000000F)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			set;
		}
		/// <summary>
		/// Both accessors pass a COM interface, so any value assigned must be an object the runtime
		/// can expose as that interface.
		/// </summary>
		[DispId(0x00000010)]
		new WMListItems VectorStrValues
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x00000010)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x00000010)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}
		/// <summary>
		/// GetVTType and GetPDType return plain int codes with no enum type applied on the managed
		/// side, so the numbers arrive unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000011)]
		new int GetVTType();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000012)]
		new int GetPDType();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000013)]
		new int GetTabPageIndex();

		/// <summary>
		/// The four integer getters and the four string getters that follow use consecutive DispIds
		/// 0x14 to 0x1B, one DispId per getter.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000014)]
		new int GetIntegerData00();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000015)]
		new int GetIntegerData01();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000016)]
		new int GetIntegerData02();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000017)]
		new int GetIntegerData03();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000018)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetStringData00();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000019)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetStringData01();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000001A)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetStringData02();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000001B)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetStringData03();

		/// <summary>
		/// A bool with no MarshalAs uses the COM interop default, VARIANT_BOOL, which the runtime
		/// converts to a managed bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000001C)]
		new bool GetEditable();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000001D)]
		new int GetLength();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000001E)]
		new bool GetMustField();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000001F)]
		new bool GetReadOnly();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000020)]
		new bool GetWriteOnce();

		/// <summary>
		/// Because of Optional and DefaultParameterValue(false), C# callers can omit bTranslated,
		/// and false is then passed. GetName2 on IWMObjectTypeField3 takes the same flag but
		/// requires it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000021)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetCaptionEx([In][Optional, DefaultParameterValue(false)] bool bTranslated);

		/// <summary>
		/// GetFlags uses DispId 0x25, so DispIds 0x22 to 0x24 are unused in this interface.
		/// IWMObjectTypeField3 gives those three DispIds to its bool properties.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000025)]
		new int GetFlags();
	}

	/// <summary>
	/// TypeLibType 4160 is 0x1040. That value is FDispatchable (0x1000) plus FDual (0x40), the same
	/// flags IWMObjectTypeField2 names explicitly.
	/// </summary>
	[ComImport]
	[TypeLibType(4160)]
	[Guid("0277031F-4486-454F-B057-48918F7D1FD5")]
	public interface IWMObjectTypeField3 : IWMObjectTypeField2
	{
		/// <summary>
		/// Each member declared on IWMObjectTypeField2 is repeated here with new. Removing or
		/// reordering a redeclaration would shift the slots of every member after it, and vtable
		/// calls would reach the wrong native method.
		/// </summary>
		[DispId(0x00000001)]
		new string Value
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x00000001)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x00000001)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000002)]
		[return: MarshalAs(UnmanagedType.Interface)]
		new WMListItems GetValueListItems();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000003)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetName();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000004)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetColumnName();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000005)]
		new ObjectTypeSearch_FieldClass GetClass();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000006)]
		new int GetPosX();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000007)]
		new int GetPosY();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000008)]
		new int GetSizeX();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000009)]
		new int GetSizeY();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000A)]
		new int GetStyle();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000B)]
		new int GetExtendedStyle();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000C)]
		new int GetTabOrder();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000D)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetPaneName();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000E)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetCaption();

		[DispId(0x0000000F)]
		new object VarValue
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x0000000F)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x0000000F)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			set;
		}
		[DispId(0x00000010)]
		new WMListItems VectorStrValues
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x00000010)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x00000010)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000011)]
		new int GetVTType();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000012)]
		new int GetPDType();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000013)]
		new int GetTabPageIndex();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000014)]
		new int GetIntegerData00();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000015)]
		new int GetIntegerData01();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000016)]
		new int GetIntegerData02();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000017)]
		new int GetIntegerData03();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000018)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetStringData00();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000019)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetStringData01();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000001A)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetStringData02();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000001B)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetStringData03();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000001C)]
		new bool GetEditable();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000001D)]
		new int GetLength();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000001E)]
		new bool GetMustField();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000001F)]
		new bool GetReadOnly();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000020)]
		new bool GetWriteOnce();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000021)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string GetCaptionEx([In][Optional, DefaultParameterValue(false)] bool bTranslated);

		/// <summary>
		/// Only a getter is declared, so this property cannot be assigned from managed code. Its
		/// bool travels as VARIANT_BOOL by default.
		/// </summary>
		[DispId(0x00000022)]
		bool bShowInIndexPropertyPage
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x00000022)]
			get;
		}

		[DispId(0x00000023)]
		bool bShowInSearch
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x00000023)]
			get;
		}

		[DispId(0x00000024)]
		bool bSingleInstance
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x00000024)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000025)]
		new int GetFlags();

		/// <summary>
		/// Unlike GetCaptionEx, bTranslated has no default here, so every call must pass it. The
		/// result comes back as a BSTR, converted to a managed string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000026)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetName2([In] bool bTranslated);
	}

	/// <summary>
	/// DefaultMember("Item") together with Item's DispId 0 (DISPID_VALUE) makes Item the default
	/// member for late-bound callers. Deriving from IEnumerable lets C# run foreach over the
	/// collection through GetEnumerator.
	/// </summary>
	[ComImport]
	[Guid("2A86F889-B616-11D4-B42F-0001021F035F")]
	[TypeLibType(4160)]
	[DefaultMember("Item")]
	public interface IWMObjectTypeFields : IEnumerable
	{
		/// <summary>
		/// The index travels as a 32-bit integer, and no range check happens on the managed side. A
		/// failing HRESULT from the native call is raised as an exception.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		WMObjectTypeField Item([In] int lIndex);

		/// <summary>
		/// DispId -4 is DISPID_NEWENUM, and TypeLibFunc 1 is FRestricted. The custom marshaler
		/// wraps the native IEnumVARIANT as a managed IEnumerator. Its assembly-qualified name must
		/// resolve at run time, otherwise the call fails.
		/// </summary>
		[TypeLibFunc((short)1)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();

		/// <summary>
		/// Looks up a single field by a string passed as a BSTR. ItemsByPattern on
		/// IWMObjectTypeFields2 is the companion lookup that returns a VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		WMObjectTypeField ItemByPattern([In][MarshalAs(UnmanagedType.BStr)] string szIndex);
	}

	/// <summary>
	/// Repeats the three IWMObjectTypeFields members with new, in the same order, and adds Count
	/// and ItemsByPattern after them.
	/// </summary>
	[ComImport]
	[Guid("5F931D9F-746B-4838-A0F8-DF4730F368F9")]
	[TypeLibType(4160)]
	[DefaultMember("Item")]
	public interface IWMObjectTypeFields2 : IWMObjectTypeFields
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		new WMObjectTypeField Item([In] int lIndex);

		[TypeLibFunc((short)1)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		new WMObjectTypeField ItemByPattern([In][MarshalAs(UnmanagedType.BStr)] string szIndex);

		/// <summary>
		/// Count takes DispId 1, which the base interface leaves unused; as an added member its slot
		/// follows the redeclared base members.
		/// </summary>
		[DispId(1)]
		int Count
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1)]
			get;
		}

		/// <summary>
		/// Returns a VARIANT unpacked into an object. Its managed type depends on what the native
		/// side stores, so callers should test the runtime type before casting.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object ItemsByPattern([In][MarshalAs(UnmanagedType.BStr)] string szPattern);
	}

	/// <summary>
	/// The redeclared search and profile members hide those of IWMSRCH and come first, in order.
	/// Two object-type accessors follow them.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	[Guid("BAA464C7-88B0-11D4-B3FA-0001021F035F")]
	public interface IWMObjectTypeSearch : IWMSRCH
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000007)]
		new void ClearSearch();

		/// <summary>
		/// newVal is packed into a VARIANT according to its runtime type, and passing null sends
		/// VT_EMPTY.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000008)]
		new void SetSearch([In][MarshalAs(UnmanagedType.Struct)] object newVal);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000009)]
		[return: MarshalAs(UnmanagedType.Struct)]
		new object GetSearch();

		/// <summary>
		/// SearchProfile_Format crosses as its underlying integer value. SaveSearchProfile below
		/// takes the same enum in the same way.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000B)]
		[return: MarshalAs(UnmanagedType.Interface)]
		new WMSearchProfiles GetSearchProfiles([In] SearchProfile_Format lFormat);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000C)]
		new void LoadSearchProfile([In][MarshalAs(UnmanagedType.BStr)] string szFileName);

		/// <summary>
		/// Both the file name and the returned string travel as BSTRs, which the runtime converts
		/// to and from managed strings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000D)]
		[return: MarshalAs(UnmanagedType.BStr)]
		new string SaveSearchProfile([In][MarshalAs(UnmanagedType.BStr)] string szFileName, [In] SearchProfile_Format lFormat);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x0000000E)]
		new void DeleteSearchProfile([In][MarshalAs(UnmanagedType.BStr)] string szFileName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000011)]
		[return: MarshalAs(UnmanagedType.Interface)]
		WMListItems GetObjectTypeListItems();

		/// <summary>
		/// Takes no arguments and returns an interface pointer wrapped as WMObjectTypeFields. Like
		/// GetObjectTypeListItems, each call goes to the native object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x00000012)]
		[return: MarshalAs(UnmanagedType.Interface)]
		WMObjectTypeFields GetObjectTypeFields();
	}
}
