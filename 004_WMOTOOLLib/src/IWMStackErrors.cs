/*
 * Declares a dual COM collection of WMStackError items. The collection can be indexed and
 * enumerated with foreach, filled from a stack slot or a serialized stream, merged with another
 * collection, and written back out as strings.
 */
using System.Collections;
using System.Reflection;
using System.Runtime.InteropServices;

namespace WMOTOOLLib {
  [ComImport, DefaultMember("Item"), Guid("ED9BC32F-8D33-11D4-97BA-00104B0749C0")]
  [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
  public interface IWMStackErrors : IEnumerable
  {
    /// <summary>
    /// Dispatch ID 0 makes Item the default member, matching the DefaultMember attribute, so
    /// late-bound callers can index the collection directly.
    /// </summary>
    [DispId(0)]
    [return: MarshalAs(UnmanagedType.Interface)]
    WMStackError Item([In] int ulIndex);

    /// <summary>
    /// Dispatch ID -4 is the standard new-enum ID, and the custom marshaler turns the returned COM
    /// enumerator into an IEnumerator so that foreach works.
    /// </summary>
    [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    new IEnumerator GetEnumerator();
    [DispId(3)]
    void Refresh();
    /// <summary>
    /// lSlotID defaults to 0 when omitted.
    /// </summary>
    [DispId(4)]
    void InitFromStack([In] int lSlotID = 0);
    [DispId(5)]
    void InitFromStream([In] [MarshalAs(UnmanagedType.BStr)] string aStream);

    [DispId(8)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string ToNlsStream([In] WMNlsStreamFormat aWMNlsStreamFormat = WMNlsStreamFormat.WMNlsStreamFormatCRLF);
    [DispId(9)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string ToStream();
    [DispId(10)]
    void Merge([In, MarshalAs(UnmanagedType.Interface)] WMStackErrors paIWMStackErrors);
  }
}
