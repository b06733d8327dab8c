/*
 * Declares two creatable COM coclasses, WMFileStreamClass and WMFileStreamExClass, so managed code
 * can create native stream objects with new and call them through interop stubs generated by the
 * runtime. Neither class has managed method bodies. Every member is virtual extern with
 * InternalCall and MethodCodeType.Runtime, so the CLR forwards each call to the COM object and
 * converts arguments as the MarshalAs attributes direct. The first class uses signed int for
 * 32-bit sizes and positions and passes data as VARIANTs by value. The Ex class uses uint, reports
 * counts through out parameters and adds calls that pass data by pointer, and both classes also
 * have long counterparts.
 */
namespace WMOTOOLLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid makes new WMFileStreamClass() create the native object by that
    /// class ID through CoCreateInstance, and creation throws a COMException if the class isn't
    /// registered. ClassInterfaceType.None means no class interface is generated, so calls reach
    /// the object only through the interfaces listed on the declaration.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("EB591824-B203-11D3-B3A8-00104B066E1A")]
    public class WMFileStreamClass : IWMFileStream, WMFileStream
    {
        /// <summary>
        /// Close is a call into the native object only; the runtime callable wrapper keeps its
        /// reference until Marshal.ReleaseComObject is called or the wrapper is garbage-collected.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void Close();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)] [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IWMStream Clone();
        /// <summary>
        /// UnmanagedType.Struct on an object return means the native side hands back a VARIANT,
        /// which the marshaler turns into the matching managed type. Callers must cast the result,
        /// and this signature reports no separate count of bytes read.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)] [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object Read([In] int aLength);
        /// <summary>
        /// The data object is converted to a VARIANT on the way in, and aLength travels as its own
        /// argument rather than being taken from the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        public virtual extern int Write([In, MarshalAs(UnmanagedType.Struct)] object vaStream, [In] int aLength);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        public virtual extern void Flush();
        /// <summary>
        /// The 32-bit members here use int, whose largest value is 2,147,483,647. A position in a
        /// 3,221,225,472-byte (3 GB) file therefore can't be expressed, and such files need Seek64,
        /// GetPosition64 and the other long members.
        /// </summary>
        [DispId(6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Seek([In] int aMove, [In] WMStreamSeekOrigin aWMStreamSeekOrigin);
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetPosition();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        public virtual extern int GetSize();
        [DispId(9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetSize([In] int aNewSize);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(10)]
        public virtual extern void LockRegion([In] int aStartPosition, [In] int aBytesToLock);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        public virtual extern void UnlockRegion([In] int aStartPosition, [In] int aBytesToUnlock);
        [DispId(12), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CopyTo([In, MarshalAs(UnmanagedType.Interface)] IWMStream pIWMStream, [In] int aBytesToRead);
        /// <summary>
        /// GetIWMStreamEx exists only on this class and takes DispId 13, so from here on same-named
        /// members of the two classes carry different dispatch IDs. For example, ReadStr is 14 here
        /// and 13 in WMFileStreamExClass, so late-bound callers can't reuse IDs across the classes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(13)] [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IWMStreamEx GetIWMStreamEx();
        /// <summary>
        /// Strings cross as BSTRs that the marshaler allocates and frees, and aLength is passed
        /// alongside rather than computed from the string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14)] [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ReadStr([In] int aLength);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
        public virtual extern int WriteStr([In, MarshalAs(UnmanagedType.BStr)] string aStream, [In] int aLength);
        /// <summary>
        /// paClientProxyPtr is marshaled as an IUnknown pointer with no interface query by the
        /// marshaler, while aProxyIID travels as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10)]
        public virtual extern int TurnOffAuthentication([In, MarshalAs(UnmanagedType.BStr)] string aProxyIID, [In, MarshalAs(UnmanagedType.IUnknown)] object paClientProxyPtr, [In] int lID);
        /// <summary>
        /// long allows offsets up to 9,223,372,036,854,775,807 and, unlike the unsigned Ex
        /// variants, negative moves. Seek64 takes the same WMStreamSeekOrigin argument as Seek.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x11)]
        public virtual extern long Seek64([In] long aMove, [In] WMStreamSeekOrigin aWMStreamSeekOrigin);
        [DispId(0x12), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern long GetPosition64();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x13)]
        public virtual extern long GetSize64();
        [DispId(20), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetSize64([In] long aNewSize);
        [DispId(0x15), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void LockRegion64([In] long aStartPosition, [In] long aBytesToLock);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x16)]
        public virtual extern void UnlockRegion64([In] long aStartPosition, [In] long aBytesToUnlock);
        /// <summary>
        /// CopyTo64 counts bytes in long but keeps aChunkSize as int, and its target must implement
        /// IWMStream64 rather than IWMStream.
        /// </summary>
        [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern long CopyTo64([In, MarshalAs(UnmanagedType.Interface)] IWMStream64 pIWMStream, [In] long aBytesToRead, [In] int aChunkSize);
        [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetFlags();
        [DispId(0x19), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetFlags([In] int aNewFlags);
        /// <summary>
        /// The four flag words are passed as raw uint values with no managed enum in between, so
        /// callers supply the numeric flags themselves.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1a)]
        public virtual extern void OpenAsFile([In, MarshalAs(UnmanagedType.BStr)] string aLocalPathName, [In] uint aDesiredAccess, [In] uint aShareMode, [In] uint aCreationDisposition, [In] uint aFlagsAndAttributes);
        /// <summary>
        /// CloneFS and DuplicateFS return the WMFileStream interface rather than IWMStream as Clone
        /// does, so their result reaches the file-level members without a cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1b)] [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern WMFileStream CloneFS();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1c)] [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern WMFileStream DuplicateFS();
        [DispId(0x1d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int SeekToBegin();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(30)]
        public virtual extern int SeekToEnd();
        [DispId(0x22), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern WMFileStreamStatus GetStatus();
        /// <summary>
        /// SetStatus takes a path and a status object as an interface pointer, the same type that
        /// GetStatus returns.
        /// </summary>
        [DispId(0x23), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetStatus([In, MarshalAs(UnmanagedType.BStr)] string aFilePath, [In, MarshalAs(UnmanagedType.Interface)] WMFileStreamStatus paIWMFileStreamStatus);
        [DispId(0x24), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern long SeekToEnd64();
    }

    /// <summary>
    /// A second creatable coclass with its own Guid, implementing IWMFileStreamEx and
    /// WMFileStreamEx under the same ComImport rules as WMFileStreamClass.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("DF7ADCA5-C071-11D3-B119-000000000000")]
    public class WMFileStreamExClass : IWMFileStreamEx, WMFileStreamEx
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Close();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)] [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IWMStreamEx Clone();
        /// <summary>
        /// Read returns the data as a VARIANT and the count actually read through paBytesRead.
        /// Because aLength is uint, it reaches 4,294,967,295, so a 3 GB request fits here but not
        /// in WMFileStreamClass.Read.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)] [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object Read([In] uint aLength, out uint paBytesRead);
        /// <summary>
        /// ref object passes a pointer to a VARIANT rather than the VARIANT itself, and [In] limits
        /// marshaling to the inbound direction.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        public virtual extern uint Write([In, MarshalAs(UnmanagedType.Struct)] ref object pvaStream, [In] uint aLength);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Flush();
        /// <summary>
        /// aMove is uint, so a negative relative move can't be expressed in 32 bits here. Casting
        /// -1 gives 4,294,967,295, whereas Seek64 takes a signed long.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)]
        public virtual extern uint Seek([In] uint aMove, [In] WMStreamSeekOrigin aWMStreamSeekOrigin);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        public virtual extern uint GetPosition();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        public virtual extern uint GetSize();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(9)]
        public virtual extern void SetSize([In] uint aNewSize);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(10)]
        public virtual extern void LockRegion([In] uint aStartPosition, [In] uint aBytesToLock);
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void UnlockRegion([In] uint aStartPosition, [In] uint aBytesToUnlock);
        /// <summary>
        /// CopyTo takes a chunk size and returns a uint while also reporting a count through
        /// paBytesRead, so the caller gets two values from one call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(12)]
        public virtual extern uint CopyTo([In, MarshalAs(UnmanagedType.Interface)] IWMStreamEx pIWMStreamEx, [In] uint aBytesToRead, [In] uint aChunkSize, out uint paBytesRead);
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ReadStr([In] uint aLength, out uint paCharsRead);
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern uint WriteStr([In, MarshalAs(UnmanagedType.BStr)] string aStream, [In] uint aLength);
        /// <summary>
        /// TurnOffAuthentication sits at DispId 15 here but 0x10 in WMFileStreamClass, following
        /// the one-place shift in dispatch IDs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
        public virtual extern int TurnOffAuthentication([In, MarshalAs(UnmanagedType.BStr)] string aProxyIID, [In, MarshalAs(UnmanagedType.IUnknown)] object paClientProxyPtr, [In] int lID);
        [DispId(0x10), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern long Seek64([In] long aMove, [In] WMStreamSeekOrigin aWMStreamSeekOrigin);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x11)]
        public virtual extern long GetPosition64();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x12)]
        public virtual extern long GetSize64();
        [DispId(0x13), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetSize64([In] long aNewSize);
        [DispId(20), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void LockRegion64([In] long aStartPosition, [In] long aBytesToLock);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x15)]
        public virtual extern void UnlockRegion64([In] long aStartPosition, [In] long aBytesToUnlock);
        /// <summary>
        /// CopyTo64 keeps aChunkSize as uint while counting bytes in long, and its target must
        /// implement IWMStreamEx64.
        /// </summary>
        [DispId(0x16), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern long CopyTo64([In, MarshalAs(UnmanagedType.Interface)] IWMStreamEx64 pIWMStreamEx, [In] long aBytesToRead, [In] uint aChunkSize, out long paBytesRead);
        [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetFlags();
        [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetFlags([In] int aNewFlags);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x19)]
        public virtual extern void OpenAsFile([In, MarshalAs(UnmanagedType.BStr)] string aLocalPathName, [In] uint aDesiredAccess, [In] uint aShareMode, [In] uint aCreationDisposition, [In] uint aFlagsAndAttributes);
        [DispId(0x1a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern WMFileStreamEx CloneFS();
        [DispId(0x1b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern WMFileStreamEx DuplicateFS();
        /// <summary>
        /// SeekToBegin and SeekToEnd return uint here and int in WMFileStreamClass. On a file
        /// beyond 4,294,967,295 bytes SeekToEnd's result can't hold the end offset, which
        /// SeekToEnd64 returns as long.
        /// </summary>
        [DispId(0x1c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern uint SeekToBegin();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1d)]
        public virtual extern uint SeekToEnd();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x21)] [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern WMFileStreamStatus GetStatus();
        [DispId(0x22), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetStatus([In, MarshalAs(UnmanagedType.BStr)] string aFilePath, [In, MarshalAs(UnmanagedType.Interface)] WMFileStreamStatus paIWMFileStreamStatus);
        /// <summary>
        /// The runtime passes the address of the referenced byte, pinned for the call, instead of a
        /// VARIANT. Passing out buffer[0] of a byte array hands the native side the array's start,
        /// and nothing checks aLength against the array's size.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x23)]
        public virtual extern uint ReadInprocess([In] uint aLength, out byte pvaStreamRead);
        /// <summary>
        /// WriteInprocess sends its data the same way, as the address of the referenced byte with
        /// aLength as a separate count and no size check by the marshaler.
        /// </summary>
        [DispId(0x24), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern uint WriteInprocess([In] ref byte pvaStream, [In] uint aLength);
        /// <summary>
        /// SeekToEnd64 is the long form of SeekToEnd for end offsets past the uint range.
        /// </summary>
        [DispId(0x25), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern long SeekToEnd64();
    }
}
