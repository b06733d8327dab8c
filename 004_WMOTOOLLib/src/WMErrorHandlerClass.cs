/*
 * Declares a managed wrapper for a COM class that is identified by its CLSID. Constructing it with
 * new asks COM to create the native object. Every member is an extern stub, and the runtime
 * supplies its body by forwarding the call to that native object. No state lives on the managed
 * side: error codes, merged stacks, display settings and language are all held natively, so what
 * one call leaves for the next is decided there. Most members appear twice, once public and once
 * as an explicit IWMErrorHandler2 implementation, so the interface a caller casts to decides which
 * slot is reached.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace WMOTOOLLib
{
	/// <summary>
	/// ComImport together with the Guid makes new activate the native class through COM.
	/// ClassInterfaceType.None means no class interface is generated, so callers reach members only
	/// through the interfaces listed on the class.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("BB70524B-8DFC-11D4-97BB-00104B0749C0")]
	[ClassInterface(ClassInterfaceType.None)]
	public class WMErrorHandlerClass : IWMErrorHandler, WMErrorHandler, IWMErrorHandler2
	{
		/// <summary>
		/// The four Set methods share one shape: an int code, two optional BSTR texts and an
		/// optional IDispatch object. Because of DefaultParameterValue(""), an omitted text arrives
		/// as an empty string rather than null. The DispId is the id used when a caller binds late
		/// through IDispatch.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(13)]
		public virtual extern void SetHRESErr([In] int lHRESErr, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOriginalErrorText, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOptionalText, [Optional] [In] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant] object pIWMStackErrorNlsPlaceHolder);

		/// <summary>
		/// Has the same parameter list as SetHRESErr under its own DispId. The native object
		/// decides how the code in the first argument is interpreted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(14)]
		public virtual extern void SetLastErr([In] int lLastErr, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOriginalErrorText, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOptionalText, [Optional] [In] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant] object pIWMStackErrorNlsPlaceHolder);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(15)]
		public virtual extern void SetERRNOErr([In] int lERRNOErr, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOriginalErrorText, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOptionalText, [Optional] [In] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant] object pIWMStackErrorNlsPlaceHolder);

		/// <summary>
		/// Unlike the other Set methods, aCompositeSectionName is required and sits right after the
		/// code, so positional callers must move the optional texts one place to the right; for
		/// example, the original text becomes the third argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(16)]
		public virtual extern void SetWMErr([In] int lWMErr, [In] [MarshalAs(UnmanagedType.BStr)] string aCompositeSectionName, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOriginalErrorText, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOptionalText, [Optional] [In] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant] object pIWMStackErrorNlsPlaceHolder);

		/// <summary>
		/// Here aDescription is required, and only aOptionalText falls back to an empty string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(20)]
		public virtual extern void OnHRESCaught([In] int lHRESErr, [In] [MarshalAs(UnmanagedType.BStr)] string aDescription, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOptionalText);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(21)]
		public virtual extern void ClearStack();

		/// <summary>
		/// The stream is passed as a BSTR, and the answer comes back as a bool from the native
		/// object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(22)]
		public virtual extern bool IsWMStackErrorsStream([In] [MarshalAs(UnmanagedType.BStr)] string aStream);

		/// <summary>
		/// The other handler is passed as a WMErrorHandler interface pointer, so any object that
		/// implements that interface can be supplied. What is combined into which handler is
		/// decided natively.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(23)]
		public virtual extern void Merge([In] [MarshalAs(UnmanagedType.Interface)] WMErrorHandler paIWMErrorHandler);

		/// <summary>
		/// Calling ShowError() with no argument sends an empty message string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(24)]
		public virtual extern void ShowError([Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aMsg);

		/// <summary>
		/// These explicit IWMErrorHandler2 implementations are reached only by callers holding the
		/// object as IWMErrorHandler2, even though their signatures match the public members above.
		/// The defaults are repeated here so that callers using that interface can omit the same
		/// arguments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		extern void IWMErrorHandler2.SetHRESErr([In] int lHRESErr, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOriginalErrorText, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOptionalText, [Optional] [In] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant] object pIWMStackErrorNlsPlaceHolder);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		extern void IWMErrorHandler2.SetLastErr([In] int lLastErr, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOriginalErrorText, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOptionalText, [Optional] [In] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant] object pIWMStackErrorNlsPlaceHolder);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		extern void IWMErrorHandler2.SetERRNOErr([In] int lERRNOErr, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOriginalErrorText, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOptionalText, [Optional] [In] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant] object pIWMStackErrorNlsPlaceHolder);

		/// <summary>
		/// This has the same required section-name argument in second place as the public SetWMErr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		extern void IWMErrorHandler2.SetWMErr([In] int lWMErr, [In] [MarshalAs(UnmanagedType.BStr)] string aCompositeSectionName, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOriginalErrorText, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOptionalText, [Optional] [In] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant] object pIWMStackErrorNlsPlaceHolder);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		extern void IWMErrorHandler2.OnHRESCaught([In] int lHRESErr, [In] [MarshalAs(UnmanagedType.BStr)] string aDescription, [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aOptionalText);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		extern void IWMErrorHandler2.ClearStack();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		extern bool IWMErrorHandler2.IsWMStackErrorsStream([In] [MarshalAs(UnmanagedType.BStr)] string aStream);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		extern void IWMErrorHandler2.Merge([In] [MarshalAs(UnmanagedType.Interface)] WMErrorHandler paIWMErrorHandler);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		extern void IWMErrorHandler2.ShowError([Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string aMsg);

		/// <summary>
		/// The SpecialName attribute and let_ prefix mark a property-put accessor that is exposed
		/// as an ordinary public method. No matching getter exists on this class, so the value can
		/// be written but not read back through it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		public virtual extern void let_aWMNlsLanguage2([In] [MarshalAs(UnmanagedType.Interface)] IWMNlsLanguage2 ppIWMNlsLanguage2);

		/// <summary>
		/// This is a get-only property returning a WMStackErrors interface pointer. It is visible
		/// only after casting to IWMErrorHandler2.
		/// </summary>
		extern WMStackErrors IWMErrorHandler2.aErrors
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// This read-write property is marshaled as a BSTR in both directions and is reachable only
		/// through IWMErrorHandler2.
		/// </summary>
		extern string IWMErrorHandler2.aWMLanguage
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		/// <summary>
		/// This int property is readable and writable only through IWMErrorHandler2.
		/// </summary>
		extern int IWMErrorHandler2.aSlotID
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		extern int IWMErrorHandler2.aParentHWnd
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		/// <summary>
		/// The enum value crosses to the native object as its underlying integer.
		/// </summary>
		extern WMBoxType IWMErrorHandler2.aWMBoxType
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		/// <summary>
		/// This is a read-write BSTR property that, like the others, is exposed only on the
		/// IWMErrorHandler2 view.
		/// </summary>
		extern string IWMErrorHandler2.aModuleName
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
	}
}
