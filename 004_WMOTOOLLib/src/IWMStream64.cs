/*
 * Extends the stream interface with 64-bit seeking, sizing, region locking and copying, plus
 * flags. Members with dispatch IDs 1 through 16 restate IWMStream with new, in the same order and
 * with the same IDs, because a COM import interface must repeat its base members to keep vtable
 * slots aligned. The 64-bit members follow from ID 17 onward.
 */
using System;
using System.Runtime.InteropServices;

namespace WMOTOOLLib {
  [ComImport, Guid("9194A978-CDA5-466F-83F8-C6A9F2E9C38C")]
  [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
  public interface IWMStream64 : IWMStream {
    [DispId(1)]
    new void Close();
    [DispId(2)]
    [return: MarshalAs(UnmanagedType.Interface)]
    new IWMStream Clone();
    [DispId(3)]
    [return: MarshalAs(UnmanagedType.Struct)]
    new object Read([In] int aLength);
    [DispId(4)]
    new int Write([In, MarshalAs(UnmanagedType.Struct)] object vaStream, [In] int aLength);
    [DispId(5)]
    new void Flush();
    [DispId(6)]
    new int Seek([In] int aMove, [In] WMStreamSeekOrigin aWMStreamSeekOrigin);
    [DispId(7)]
    new int GetPosition();
    [DispId(8)]
    new int GetSize();
    [DispId(9)]
    new void SetSize([In] int aNewSize);
    [DispId(10)]
    new void LockRegion([In] int aStartPosition, [In] int aBytesToLock);
    [DispId(11)]
    new void UnlockRegion([In] int aStartPosition, [In] int aBytesToUnlock);
    [DispId(12)]
    new int CopyTo([In, MarshalAs(UnmanagedType.Interface)] IWMStream pIWMStream, [In] int aBytesToRead);
    [DispId(13)]
    [return: MarshalAs(UnmanagedType.Interface)]
    new IWMStreamEx GetIWMStreamEx();
    [DispId(14)]
    [return: MarshalAs(UnmanagedType.BStr)]
    new string ReadStr([In] int aLength);
    [DispId(15)]
    new int WriteStr([In, MarshalAs(UnmanagedType.BStr)] string aStream, [In] int aLength);
    [DispId(16)]
    new int TurnOffAuthentication([In, MarshalAs(UnmanagedType.BStr)] string aProxyIID, [In, MarshalAs(UnmanagedType.IUnknown)] object paClientProxyPtr, [In] int lID);
    /// <summary>
    /// Takes and returns long offsets, so positions beyond 2,147,483,647 fit where the int-based
    /// Seek cannot hold them.
    /// </summary>
    [DispId(17)]
    long Seek64([In] long aMove, [In] WMStreamSeekOrigin aWMStreamSeekOrigin);
    [DispId(18)]
    long GetPosition64();
    [DispId(19)]
    long GetSize64();
    [DispId(20)]
    void SetSize64([In] long aNewSize);
    [DispId(21)]
    void LockRegion64([In] long aStartPosition, [In] long aBytesToLock);
    [DispId(22)]
    void UnlockRegion64([In] long aStartPosition, [In] long aBytesToUnlock);
    /// <summary>
    /// Unlike CopyTo, this method takes the target as IWMStream64, a long byte count and an extra
    /// chunk-size argument, and returns a long.
    /// </summary>
    [DispId(23)]
    long CopyTo64([In, MarshalAs(UnmanagedType.Interface)] IWMStream64 pIWMStream, [In] long aBytesToRead, [In] int aChunkSize);
    /// <summary>
    /// Flags are read and written as a plain int with no enum type attached.
    /// </summary>
    [DispId(24)]
    int GetFlags();
    [DispId(25)]
    void SetFlags([In] int aNewFlags);
  }
}
