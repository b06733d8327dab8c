/*
 * Extends the stack error collection with a Count, two read-write properties and a setter for an
 * IWMNlsLanguage2 object. Every inherited member is redeclared with new under its original
 * dispatch ID, because a COM import interface must list its base methods itself to keep vtable
 * slots aligned. The added members take IDs 1, 6 and 7, which the base leaves unused, and ID 11.
 */
using System.Collections;
using System.Reflection;
using System.Runtime.InteropServices;

namespace WMOTOOLLib {
  [ComImport, DefaultMember("Item"), Guid("E42F2FCD-924C-4A28-AB72-9498D76C55A1")]
  [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
  public interface IWMStackErrors2 : IWMStackErrors {
    [DispId(0)]
    [return: MarshalAs(UnmanagedType.Interface)]
    new WMStackError Item([In] int ulIndex);
    [DispId(1)]
    int Count { [DispId(1)] get; }
    [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    new IEnumerator GetEnumerator();
    [DispId(3)]
    new void Refresh();
    [DispId(4)]
    new void InitFromStack([In] int lSlotID = 0);
    [DispId(5)]
    new void InitFromStream([In] [MarshalAs(UnmanagedType.BStr)] string aStream);
    /// <summary>
    /// Both accessors share dispatch ID 6, as property get and set do on a dual interface.
    /// </summary>
    [DispId(6)]
    bool aFirstErrorOnStatck {
      [DispId(6)]
      get;
      [DispId(6)]
      [param: In]
      set;
    }
    /// <summary>
    /// The language string crosses the COM boundary as a BSTR in both directions.
    /// </summary>
    [DispId(7)]
    string aWMLanguage {
      [DispId(7)]
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
      [DispId(7)]
      [param: In, MarshalAs(UnmanagedType.BStr)]
      set;
    }

    [DispId(8)]
    [return: MarshalAs(UnmanagedType.BStr)]
    new string ToNlsStream([In] WMNlsStreamFormat aWMNlsStreamFormat = WMNlsStreamFormat.WMNlsStreamFormatCRLF);
    [DispId(9)]
    [return: MarshalAs(UnmanagedType.BStr)]
    new string ToStream();
    [DispId(10)]
    new void Merge([In, MarshalAs(UnmanagedType.Interface)] WMStackErrors paIWMStackErrors);
    /// <summary>
    /// Dispatch ID 11 follows the highest inherited ID, 10.
    /// </summary>
    [DispId(11)]
    void let_aWMNlsLanguage2([In, MarshalAs(UnmanagedType.Interface)] IWMNlsLanguage2 ppIWMNlsLanguage2);
  }
}
