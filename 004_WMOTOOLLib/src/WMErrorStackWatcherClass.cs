/*
 * Wraps a COM-creatable class by its CLSID. Its single member, Freeze, is a runtime stub forwarded
 * to the native object, and the wrapper keeps no managed state.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace WMOTOOLLib
{
	[ComImport]
	[Guid("4E95D0DB-F204-474E-AE02-D308734D1851")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class WMErrorStackWatcherClass : IWMErrorStackWatcher, WMErrorStackWatcher
	{
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1)]
		public virtual extern void Freeze();
	}
}
