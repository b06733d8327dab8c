/*
 * Declares a dual COM interface for a single stack error entry, whose two methods are hidden from
 * type-library browsers and exchange text as BSTR strings.
 */
using System.Runtime.InteropServices;

namespace WMOTOOLLib {
  [ComImport, Guid("FC6F0C9F-8B20-11D4-97B9-00104B0749C0")]
  [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
  public interface IWMStackError {
    [DispId(1), TypeLibFunc(TypeLibFuncFlags.FHidden)]
    void InitFromStream([In] int lIndex, [In, MarshalAs(UnmanagedType.BStr)] string aStream, [In, MarshalAs(UnmanagedType.BStr)] string aWMLanguage);
    [DispId(15), TypeLibFunc(TypeLibFuncFlags.FHidden)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string ToNlsStream([In] bool fWithLibDescription = false, [In] WMNlsStreamFormat aWMNlsStreamFormat = WMNlsStreamFormat.WMNlsStreamFormatCRLF);
  }
}
