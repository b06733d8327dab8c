/*
 * Declares a dual COM interface for a service manager, callable through both its vtable and
 * IDispatch with fixed dispatch IDs. Its methods initialise, open, control, query and start, and
 * they pass WMServiceStatus and WMSleep objects as interface pointers.
 */
using System;
using System.Runtime.InteropServices;

namespace WMOTOOLLib {
  [ComImport, Guid("F5F8AC0F-0716-11D5-982F-00104B0749C0")]
  [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
  public interface IWMServiceMgr
  {
    [DispId(1)]
    void let_aTimeout([In, MarshalAs(UnmanagedType.Interface)] WMSleep ppIWMSleep);

    [DispId(7)]
    void Init([In] int aDesiredAccess);
    [DispId(8)]
    void Deinit();

    [DispId(9)]
    void Open([In] int aDesiredAccess);
    [DispId(10)]
    void Open4StartAndOrShutdown();
    [DispId(11)]
    void Close();
    [DispId(12)]
    void Shutdown();
    [DispId(13)]
    void Control([In] int aControlType, [In, MarshalAs(UnmanagedType.Interface)] WMServiceStatus pIWMServiceStatus);
    [DispId(14)]
    [return: MarshalAs(UnmanagedType.Interface)]
    WMServiceStatus QueryStatus();
    [DispId(15)]
    void Start([In, MarshalAs(UnmanagedType.BStr)] string aArgsDelimiter = "", [In, MarshalAs(UnmanagedType.BStr)] string aArgs = "");
  }
}
