/*
 * Declares three COM interfaces through which managed code calls an unmanaged type library: one
 * for exporting, importing and compressing files, and two file-stream interfaces. Of the stream
 * interfaces, one uses unsigned 32-bit positions and counts and the other signed ones, and both
 * add 64-bit variants. No member has a managed body; the runtime forwards each call through the
 * COM object's vtable, so member order inside each interface must match the native layout. The
 * DispIds serve callers that bind late through IDispatch. A caller gets a COM object, casts it to
 * one of these interfaces (the cast queries for the interface's Guid), and then calls through the
 * runtime-callable wrapper.
 */
namespace WMOTOOLLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid is the interface ID requested when a COM object is cast to this type. TypeLibType
    /// 0x1040 combines the dual and dispatchable flags, so each member has both a vtable slot,
    /// fixed by declaration order, and a DispId. The CLR takes no vtable slots from a base
    /// ComImport interface, so every slot this interface answers to, including any inherited from
    /// IWMFileIO in COM, has to be declared here in native order; reordering or removing a member
    /// shifts every later call to the wrong native function.
    /// </summary>
    [ComImport, Guid("5FB95AF2-3ED0-468C-B7C9-EEA50CB1489C"), TypeLibType((short) 0x1040)]
    public interface IWMFileIO2 : IWMFileIO
    {
        /// <summary>
        /// The bool is marshalled with the runtime's default bool conversion for COM calls; the
        /// interface states nothing about what happens when fOverwrite is false and the target
        /// already exists.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        void ExportOriginal([In] bool fOverwrite);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        void ImportOriginal([In] bool fOverwrite);
        /// <summary>
        /// This is an interface-typed property with both accessors; by the type-library import
        /// convention, the C# setter maps to the by-reference put. The let_aWMStream method below
        /// shares DispId 3 and carries the by-value put, so code that needs the by-value form must
        /// call let_aWMStream instead of assigning the property.
        /// </summary>
        IWMStream aWMStream { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(3)]
        void let_aWMStream([In, MarshalAs(UnmanagedType.Interface)] IWMStream ppIWMStream);
        /// <summary>
        /// Strings cross as BSTRs in both directions; a null C# string is marshalled as a null
        /// BSTR, not an empty one.
        /// </summary>
        [DispId(4)]
        string bstrOriginalFileName { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(5)]
        int aChunkSize { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)] [param: In] set; }
        /// <summary>
        /// TypeLibFunc 0x40 is the hidden flag, so object browsers omit this property, but it
        /// remains an ordinary vtable slot and callable. Like aWMStream, it pairs with a let_
        /// method on the same DispId 6.
        /// </summary>
        IWMStreamEx aWMStreamEx { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6), TypeLibFunc((short) 0x40)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6), TypeLibFunc((short) 0x40)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// This is the by-value put for aWMStreamEx; the SpecialName flag marks it as a property
        /// accessor rather than a plain method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x40), DispId(6), SpecialName]
        void let_aWMStreamEx([In, MarshalAs(UnmanagedType.Interface)] IWMStreamEx ppIWMStreamEx);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        void ExportBinary([In] bool fOverwrite);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(12)]
        void ImportBinary([In] bool fFromStream);
        /// <summary>
        /// The path is passed as a BSTR and nothing comes back, so any failure surfaces only as a
        /// COMException raised from the returned HRESULT.
        /// </summary>
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void WMDoCompress([In, MarshalAs(UnmanagedType.BStr)] string bstrZipFile);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14)]
        void WMDoDeCompress([In, MarshalAs(UnmanagedType.BStr)] string bstrZipFile);
        /// <summary>
        /// There is no getter or property for aOriginalWMStream, so from managed code it can only
        /// be assigned, through this by-value put.
        /// </summary>
        [DispId(15), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void let_aOriginalWMStream([In, MarshalAs(UnmanagedType.Interface)] IWMStream ppIWMStream);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x40), SpecialName, DispId(0x10)]
        void let_aOriginalWMStreamEx([In, MarshalAs(UnmanagedType.Interface)] IWMStreamEx ppIWMStreamEx);
    }

    /// <summary>
    /// A file stream whose 32-bit members take and return unsigned values, while the 64-bit members
    /// use signed long. Like IWMFileIO2, it must redeclare its IWMStreamEx64 base members in native
    /// slot order, because ComImport inheritance contributes no vtable slots.
    /// </summary>
    [ComImport, Guid("DF7ADCA8-C071-11D3-B119-000000000000"), TypeLibType((short) 0x1040)]
    public interface IWMFileStreamEx : IWMStreamEx64
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        void Close();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IWMStreamEx Clone();
        /// <summary>
        /// The result is a VARIANT that the runtime converts to whatever managed object matches its
        /// contents. The count of bytes actually read comes back through paBytesRead rather than
        /// through the return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Read([In] uint aLength, out uint paBytesRead);
        /// <summary>
        /// The data travels as a VARIANT passed by reference. The [In] attribute limits marshalling
        /// to the inbound direction, so the caller's variable is not refreshed from any change the
        /// native side makes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        uint Write([In, MarshalAs(UnmanagedType.Struct)] ref object pvaStream, [In] uint aLength);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Flush();
        /// <summary>
        /// aMove and the result are unsigned 32-bit, so they cover 0 to 4,294,967,295 and cannot
        /// express a negative move. Positions past that range need Seek64, GetPosition64 and
        /// GetSize64, whose long values reach 9,223,372,036,854,775,807.
        /// </summary>
        [DispId(6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        uint Seek([In] uint aMove, [In] WMStreamSeekOrigin aWMStreamSeekOrigin);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        uint GetPosition();
        [DispId(8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        uint GetSize();
        [DispId(9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetSize([In] uint aNewSize);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(10)]
        void LockRegion([In] uint aStartPosition, [In] uint aBytesToLock);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        void UnlockRegion([In] uint aStartPosition, [In] uint aBytesToUnlock);
        /// <summary>
        /// The target is passed as an IWMStreamEx interface pointer, and aChunkSize is a separate
        /// argument from the total aBytesToRead. The amount read is reported through paBytesRead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(12)]
        uint CopyTo([In, MarshalAs(UnmanagedType.Interface)] IWMStreamEx pIWMStreamEx, [In] uint aBytesToRead, [In] uint aChunkSize, out uint paBytesRead);
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ReadStr([In] uint aLength, out uint paCharsRead);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14)]
        uint WriteStr([In, MarshalAs(UnmanagedType.BStr)] string aStream, [In] uint aLength);
        /// <summary>
        /// paClientProxyPtr is marshalled as a plain IUnknown pointer, so any COM-visible object
        /// can be passed, and the proxy IID travels as a string rather than as a Guid.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
        int TurnOffAuthentication([In, MarshalAs(UnmanagedType.BStr)] string aProxyIID, [In, MarshalAs(UnmanagedType.IUnknown)] object paClientProxyPtr, [In] int lID);
        [DispId(0x10), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        long Seek64([In] long aMove, [In] WMStreamSeekOrigin aWMStreamSeekOrigin);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x11)]
        long GetPosition64();
        [DispId(0x12), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        long GetSize64();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x13)]
        void SetSize64([In] long aNewSize);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(20)]
        void LockRegion64([In] long aStartPosition, [In] long aBytesToLock);
        [DispId(0x15), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void UnlockRegion64([In] long aStartPosition, [In] long aBytesToUnlock);
        /// <summary>
        /// The chunk size stays unsigned 32-bit even in the 64-bit copy, while the total and the
        /// bytes-read count are signed long.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x16)]
        long CopyTo64([In, MarshalAs(UnmanagedType.Interface)] IWMStreamEx64 pIWMStreamEx, [In] long aBytesToRead, [In] uint aChunkSize, out long paBytesRead);
        [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetFlags();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x18)]
        void SetFlags([In] int aNewFlags);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x19)]
        void OpenAsFile([In, MarshalAs(UnmanagedType.BStr)] string aLocalPathName, [In] uint aDesiredAccess, [In] uint aShareMode, [In] uint aCreationDisposition, [In] uint aFlagsAndAttributes);
        /// <summary>
        /// CloneFS and DuplicateFS return the WMFileStreamEx type directly, whereas Clone at DispId
        /// 2 returns the narrower IWMStreamEx.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1a)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMFileStreamEx CloneFS();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1b)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMFileStreamEx DuplicateFS();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1c)]
        uint SeekToBegin();
        [DispId(0x1d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        uint SeekToEnd();
        [DispId(0x21), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMFileStreamStatus GetStatus();
        [DispId(0x22), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetStatus([In, MarshalAs(UnmanagedType.BStr)] string aFilePath, [In, MarshalAs(UnmanagedType.Interface)] WMFileStreamStatus paIWMFileStreamStatus);
        /// <summary>
        /// The count comes back as the return value, and the data comes back through the out byte
        /// parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x23)]
        uint ReadInprocess([In] uint aLength, out byte pvaStreamRead);
        /// <summary>
        /// ref byte is marshalled as a pointer to that byte, so passing ref to the first element of
        /// a byte array hands native code the array's address, pinned for the duration of the call.
        /// aLength is the caller's stated size of the data starting there.
        /// </summary>
        [DispId(0x24), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        uint WriteInprocess([In] ref byte pvaStream, [In] uint aLength);
        /// <summary>
        /// This is the 64-bit counterpart of SeekToEnd, whose uint result cannot represent an end
        /// past 4,294,967,295.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x25)]
        long SeekToEnd64();
    }

    /// <summary>
    /// The signed-int sibling of IWMFileStreamEx, built on IWMStream64. Its 32-bit members take and
    /// return int, and its 64-bit members take and return long. The same rule applies: base members
    /// are redeclared in native slot order.
    /// </summary>
    [ComImport, TypeLibType((short) 0x1040), Guid("EB591821-B203-11D3-B3A8-00104B066E1A")]
    public interface IWMFileStream : IWMStream64
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Close();
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IWMStream Clone();
        /// <summary>
        /// Unlike the Ex version, Read has no bytes-read out parameter; only the returned VARIANT
        /// comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Read([In] int aLength);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        int Write([In, MarshalAs(UnmanagedType.Struct)] object vaStream, [In] int aLength);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Flush();
        /// <summary>
        /// The signed int aMove ranges from -2,147,483,648 to 2,147,483,647, so backward moves can
        /// be expressed here, unlike in the uint Seek of IWMFileStreamEx.
        /// </summary>
        [DispId(6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int Seek([In] int aMove, [In] WMStreamSeekOrigin aWMStreamSeekOrigin);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        int GetPosition();
        [DispId(8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetSize();
        [DispId(9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetSize([In] int aNewSize);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(10)]
        void LockRegion([In] int aStartPosition, [In] int aBytesToLock);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        void UnlockRegion([In] int aStartPosition, [In] int aBytesToUnlock);
        /// <summary>
        /// This 32-bit copy takes no chunk size; CopyTo64 below adds one as a signed int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(12)]
        int CopyTo([In, MarshalAs(UnmanagedType.Interface)] IWMStream pIWMStream, [In] int aBytesToRead);
        /// <summary>
        /// The return is marshalled as an interface pointer and wrapped by the runtime, giving a
        /// path from this stream to the IWMStreamEx family.
        /// </summary>
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IWMStreamEx GetIWMStreamEx();
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ReadStr([In] int aLength);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
        int WriteStr([In, MarshalAs(UnmanagedType.BStr)] string aStream, [In] int aLength);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10)]
        int TurnOffAuthentication([In, MarshalAs(UnmanagedType.BStr)] string aProxyIID, [In, MarshalAs(UnmanagedType.IUnknown)] object paClientProxyPtr, [In] int lID);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x11)]
        long Seek64([In] long aMove, [In] WMStreamSeekOrigin aWMStreamSeekOrigin);
        [DispId(0x12), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        long GetPosition64();
        [DispId(0x13), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        long GetSize64();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(20)]
        void SetSize64([In] long aNewSize);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x15)]
        void LockRegion64([In] long aStartPosition, [In] long aBytesToLock);
        [DispId(0x16), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void UnlockRegion64([In] long aStartPosition, [In] long aBytesToUnlock);
        /// <summary>
        /// The chunk size is a signed int here, but uint in IWMFileStreamEx.CopyTo64, so values
        /// above 2,147,483,647 fit only in the Ex form.
        /// </summary>
        [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        long CopyTo64([In, MarshalAs(UnmanagedType.Interface)] IWMStream64 pIWMStream, [In] long aBytesToRead, [In] int aChunkSize);
        [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetFlags();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x19)]
        void SetFlags([In] int aNewFlags);
        [DispId(0x1a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OpenAsFile([In, MarshalAs(UnmanagedType.BStr)] string aLocalPathName, [In] uint aDesiredAccess, [In] uint aShareMode, [In] uint aCreationDisposition, [In] uint aFlagsAndAttributes);
        /// <summary>
        /// CloneFS and DuplicateFS return WMFileStream directly, while Clone returns IWMStream.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1b)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMFileStream CloneFS();
        [DispId(0x1c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMFileStream DuplicateFS();
        [DispId(0x1d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int SeekToBegin();
        /// <summary>
        /// The int result cannot represent an end beyond 2,147,483,647; larger files need
        /// SeekToEnd64.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(30)]
        int SeekToEnd();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x22)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMFileStreamStatus GetStatus();
        /// <summary>
        /// The status object is passed as an interface pointer alongside a BSTR path, mirroring
        /// SetStatus in IWMFileStreamEx, which has a different DispId (0x22 instead of 0x23).
        /// </summary>
        [DispId(0x23), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetStatus([In, MarshalAs(UnmanagedType.BStr)] string aFilePath, [In, MarshalAs(UnmanagedType.Interface)] WMFileStreamStatus paIWMFileStreamStatus);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x24)]
        long SeekToEnd64();
    }
}
