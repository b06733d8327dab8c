/*
 * Declares a dual COM stream interface with 32-bit lengths and offsets. It reads and writes either
 * VARIANT-wrapped data or BSTR text, and it also seeks, sizes, locks regions, clones and copies to
 * another stream. GetIWMStreamEx returns a companion interface.
 */
using System;
using System.Runtime.InteropServices;

namespace WMOTOOLLib {
  [ComImport, Guid("DE6EA300-B3CE-11D3-B3AA-00104B066E1A")]
  [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
  public interface IWMStream {
    [DispId(1)]
    void Close();
    [DispId(2)]
    [return: MarshalAs(UnmanagedType.Interface)]
    IWMStream Clone();
    /// <summary>
    /// The data comes back inside a VARIANT, which is marshaled as object, and Write takes the same
    /// VARIANT form plus a length.
    /// </summary>
    [DispId(3)]
    [return: MarshalAs(UnmanagedType.Struct)]
    object Read([In] int aLength);
    [DispId(4)]
    int Write([In, MarshalAs(UnmanagedType.Struct)] object vaStream, [In] int aLength);
    [DispId(5)]
    void Flush();
    /// <summary>
    /// Moves and positions are int, so offsets above int.MaxValue cannot be expressed here, and
    /// IWMStream64 adds long-based counterparts.
    /// </summary>
    [DispId(6)]
    int Seek([In] int aMove, [In] WMStreamSeekOrigin aWMStreamSeekOrigin);
    [DispId(7)]
    int GetPosition();
    [DispId(8)]
    int GetSize();
    [DispId(9)]
    void SetSize([In] int aNewSize);
    [DispId(10)]
    void LockRegion([In] int aStartPosition, [In] int aBytesToLock);
    [DispId(11)]
    void UnlockRegion([In] int aStartPosition, [In] int aBytesToUnlock);
    [DispId(12)]
    int CopyTo([In, MarshalAs(UnmanagedType.Interface)] IWMStream pIWMStream, [In] int aBytesToRead);
    [DispId(13)]
    [return: MarshalAs(UnmanagedType.Interface)]
    IWMStreamEx GetIWMStreamEx();
    [DispId(14)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string ReadStr([In] int aLength);
    [DispId(15)]
    int WriteStr([In, MarshalAs(UnmanagedType.BStr)] string aStream, [In] int aLength);
    /// <summary>
    /// The proxy is passed as a raw IUnknown, and its interface ID travels as a BSTR string.
    /// </summary>
    [DispId(16)]
    int TurnOffAuthentication([In, MarshalAs(UnmanagedType.BStr)] string aProxyIID, [In, MarshalAs(UnmanagedType.IUnknown)] object paClientProxyPtr, [In] int lID);
  }
}
