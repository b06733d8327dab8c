/*
 * Declares a managed wrapper for a COM class that new activates by CLSID, with every member
 * forwarded by the runtime to the native object. The stream setters, the import and export methods
 * and the compress methods all act on state held natively, so any order required between setting
 * streams and moving data is enforced there, not here. Public members and explicit IWMFileIO2
 * members are separate stubs, so the interface a caller casts to selects the slot.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace WMOTOOLLib
{
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("A80DEA54-B6BA-11D3-B3AC-00104B066E1A")]
	[ClassInterface(ClassInterfaceType.None)]
	public class WMFileIOClass : IWMFileIO, WMFileIO, IWMFileIO2
	{
		/// <summary>
		/// The flag is passed straight through, and the native object decides what overwriting
		/// means for the target.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1)]
		public virtual extern void ExportOriginal([In] bool fOverwrite);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(2)]
		public virtual extern void ImportOriginal([In] bool fOverwrite);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(3)]
		[SpecialName]
		public virtual extern void let_aWMStream([In] [MarshalAs(UnmanagedType.Interface)] IWMStream ppIWMStream);

		/// <summary>
		/// FHidden only hides this member from type-library browsers; it stays callable like the
		/// visible setter above.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(6)]
		[SpecialName]
		public virtual extern void let_aWMStreamEx([In] [MarshalAs(UnmanagedType.Interface)] IWMStreamEx ppIWMStreamEx);

		/// <summary>
		/// These explicit IWMFileIO2 versions are reached only through that interface and duplicate
		/// the public stubs above.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		extern void IWMFileIO2.ExportOriginal([In] bool fOverwrite);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		extern void IWMFileIO2.ImportOriginal([In] bool fOverwrite);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		extern void IWMFileIO2.let_aWMStream([In] [MarshalAs(UnmanagedType.Interface)] IWMStream ppIWMStream);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[SpecialName]
		extern void IWMFileIO2.let_aWMStreamEx([In] [MarshalAs(UnmanagedType.Interface)] IWMStreamEx ppIWMStreamEx);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void ExportBinary([In] bool fOverwrite);

		/// <summary>
		/// The flag here is named fFromStream, not fOverwrite, so its meaning differs from the
		/// other import and export methods.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void ImportBinary([In] bool fFromStream);

		/// <summary>
		/// The zip file path is passed as a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void WMDoCompress([In] [MarshalAs(UnmanagedType.BStr)] string bstrZipFile);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void WMDoDeCompress([In] [MarshalAs(UnmanagedType.BStr)] string bstrZipFile);

		/// <summary>
		/// This sets a stream separate from the one given to let_aWMStream, so the two must be
		/// supplied independently.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		public virtual extern void let_aOriginalWMStream([In] [MarshalAs(UnmanagedType.Interface)] IWMStream ppIWMStream);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[SpecialName]
		public virtual extern void let_aOriginalWMStreamEx([In] [MarshalAs(UnmanagedType.Interface)] IWMStreamEx ppIWMStreamEx);

		/// <summary>
		/// Unlike the public let_ setter, this property can also be read back, but only through
		/// IWMFileIO2.
		/// </summary>
		extern IWMStream IWMFileIO2.aWMStream
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}

		extern string IWMFileIO2.bstrOriginalFileName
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
		/// This is an int property, read and written only through the IWMFileIO2 view.
		/// </summary>
		extern int IWMFileIO2.aChunkSize
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		/// <summary>
		/// Both accessors are hidden from type-library browsers but remain usable through
		/// IWMFileIO2.
		/// </summary>
		extern IWMStreamEx IWMFileIO2.aWMStreamEx
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[TypeLibFunc(TypeLibFuncFlags.FHidden)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[TypeLibFunc(TypeLibFuncFlags.FHidden)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}
	}
}
