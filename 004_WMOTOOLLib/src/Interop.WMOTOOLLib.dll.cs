/*
 * Declares managed wrappers for four creatable COM classes whose methods are all extern, so the
 * runtime forwards every call to the COM object named by each class's Guid attribute. One class
 * combines a stream in two integer widths, a string list and a few extra calls. Two classes carry
 * the same five message methods under different dispatch ids, and one of them also raises COM
 * events. The last class exposes string lookup and caching calls with optional arguments. No
 * managed state is kept here: positions, sizes, cached values and list contents live in the COM
 * objects, so call order matters only as those objects require.
 */
namespace WMOTOOLLib {

/// <summary>
/// new WMInterfaceDefsClass() makes the runtime create the COM class with this Guid, and the
/// constructor throws a COMException if that class is not registered. ClassInterfaceType.None means
/// callers reach the object only through the listed interfaces. Each cast to one of the five
/// interfaces is a request to the same COM object.
/// </summary>
[System.Runtime.InteropServices.ComImportAttribute()]
[System.Runtime.InteropServices.GuidAttribute("c57648ca-62c4-11d4-9799-00104b0749c0")]
[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
public class WMInterfaceDefsClass : IWMInterfaceDefs, WMInterfaceDefs, IWMStream, IWMStreamEx, IWMStringList {
    
    /// <summary>
    /// This Close belongs to IWMStream. IWMStreamEx has its own Close, reached only through an
    /// IWMStreamEx reference. The method is not PreserveSig, so a failing HRESULT from the COM side
    /// is thrown as an exception instead of being returned.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Close();
    
    /// <summary>
    /// Returns the int-sized IWMStream interface. The IWMStreamEx Clone takes the same (empty)
    /// argument list, so one of the two has to be implemented explicitly.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern IWMStream Clone();
    
    /// <summary>
    /// The data comes back as a VARIANT and is converted to a managed object whose runtime type is
    /// set by the COM side, so callers must check or cast it. The uint overload belongs to
    /// IWMStreamEx and adds an out count.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
    public virtual extern object Read([System.Runtime.InteropServices.InAttribute()] int aLength);
    
    /// <summary>
    /// The returned int is the method's retval, not an HRESULT. vaStream is marshaled in one
    /// direction only, so changes the COM side makes to it are not seen by the caller. The
    /// IWMStreamEx overload passes it by ref instead.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int Write([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vaStream, [System.Runtime.InteropServices.InAttribute()] int aLength);
    
    /// <summary>
    /// IWMStreamEx.Flush has the same signature, so it is implemented explicitly. On a variable
    /// typed as this class, only this Flush is visible.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Flush();
    
    /// <summary>
    /// Overloads are chosen by the argument's C# type: Seek(5, origin) binds here to IWMStream, and
    /// Seek(5u, origin) binds to the IWMStreamEx form. The meaning of each WMStreamSeekOrigin value
    /// is defined by that enum and the COM object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int Seek([System.Runtime.InteropServices.InAttribute()] int aMove, [System.Runtime.InteropServices.InAttribute()] WMStreamSeekOrigin aWMStreamSeekOrigin);
    
    /// <summary>
    /// The uint versions of GetPosition and GetSize differ from these only by return type. C#
    /// cannot overload on return type, so those versions are explicit and need a cast to
    /// IWMStreamEx.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int GetPosition();
    
    /// <summary>
    /// Returns the size as a signed int. To get the uint result, call
    /// ((IWMStreamEx)defs).GetSize().
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int GetSize();
    
    /// <summary>
    /// SetSize(int) and SetSize(uint) are public side by side. An int argument picks this one, and
    /// sizes above 2147483647 can only be given through the uint overload.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void SetSize([System.Runtime.InteropServices.InAttribute()] int aNewSize);
    
    /// <summary>
    /// The wrapper records nothing about which regions are locked. Any matching of LockRegion and
    /// UnlockRegion calls is up to the caller and the COM object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void LockRegion([System.Runtime.InteropServices.InAttribute()] int aStartPosition, [System.Runtime.InteropServices.InAttribute()] int aBytesToLock);
    
    /// <summary>
    /// The argument types decide whether the call goes to the IWMStream or the IWMStreamEx slot.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void UnlockRegion([System.Runtime.InteropServices.InAttribute()] int aStartPosition, [System.Runtime.InteropServices.InAttribute()] int aBytesToUnlock);
    
    /// <summary>
    /// The target is passed as an IWMStream interface pointer, so it can be any object that
    /// implements that interface, including another instance of this class. The IWMStreamEx
    /// overload adds a chunk size and an out count.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int CopyTo([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] IWMStream pIWMStream, [System.Runtime.InteropServices.InAttribute()] int aBytesToRead);
    
    /// <summary>
    /// Returns an IWMStreamEx marshaled as an interface pointer. A direct cast of this object to
    /// IWMStreamEx also gives that interface type.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern IWMStreamEx GetIWMStreamEx();
    
    /// <summary>
    /// The BSTR result is converted to a managed string. The IWMStreamEx overload takes a uint
    /// length and adds an out count.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string ReadStr([System.Runtime.InteropServices.InAttribute()] int aLength);
    
    /// <summary>
    /// The wrapper does not compare aLength with aStream.Length, so both values reach the COM
    /// object exactly as given.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int WriteStr([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aStream, [System.Runtime.InteropServices.InAttribute()] int aLength);
    
    /// <summary>
    /// The client proxy is passed as a raw IUnknown pointer and the identifier as a BSTR. The
    /// IWMStreamEx member with the identical signature is explicit, so calls on the class type bind
    /// to this one.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int TurnOffAuthentication([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aProxyIID, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object paClientProxyPtr, [System.Runtime.InteropServices.InAttribute()] int lID);
    
    /// <summary>
    /// Explicit members like this one are reachable only through an IWMStreamEx reference, for
    /// example ((IWMStreamEx)defs).Close(). They go to the IWMStreamEx slot rather than the
    /// IWMStream one.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern void WMOTOOLLib.IWMStreamEx.Close();
    
    /// <summary>
    /// This Clone returns IWMStreamEx, so a caller working with the uint-sized interface stays on
    /// it without another cast.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
    extern WMOTOOLLib.IWMStreamEx WMOTOOLLib.IWMStreamEx.Clone();
    
    /// <summary>
    /// Like the int overload, it returns a VARIANT, and it also writes paBytesRead. C# callers must
    /// always supply the out argument, as in var data = defs.Read(16u, out uint n);.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
    public virtual extern object Read([System.Runtime.InteropServices.InAttribute()] uint aLength, out uint paBytesRead);
    
    /// <summary>
    /// pvaStream is passed by ref, so it is marshaled back after the call and the caller's variable
    /// may hold a different value afterwards. The uint result is the retval.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern uint Write([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object pvaStream, [System.Runtime.InteropServices.InAttribute()] uint aLength);
    
    /// <summary>
    /// Same signature as the public Flush, which is why this one is explicit.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern void WMOTOOLLib.IWMStreamEx.Flush();
    
    /// <summary>
    /// There is no implicit conversion from int to uint, so an int variable must be cast to uint to
    /// reach this overload. Without the cast, the call binds to the int form.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern uint Seek([System.Runtime.InteropServices.InAttribute()] uint aMove, [System.Runtime.InteropServices.InAttribute()] WMStreamSeekOrigin aWMStreamSeekOrigin);
    
    /// <summary>
    /// Differs from the public GetPosition only by its uint return type, so it needs an IWMStreamEx
    /// reference.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern uint WMOTOOLLib.IWMStreamEx.GetPosition();
    
    /// <summary>
    /// Reached through the IWMStreamEx slot, for example ((IWMStreamEx)defs).GetSize().
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern uint WMOTOOLLib.IWMStreamEx.GetSize();
    
    /// <summary>
    /// SetSize(5u) binds here, and SetSize(5) binds to the int overload.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void SetSize([System.Runtime.InteropServices.InAttribute()] uint aNewSize);
    
    /// <summary>
    /// uint start and length. This overload is picked only when both arguments are uint.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void LockRegion([System.Runtime.InteropServices.InAttribute()] uint aStartPosition, [System.Runtime.InteropServices.InAttribute()] uint aBytesToLock);
    
    /// <summary>
    /// The uint form of UnlockRegion, picked only when both arguments are uint.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void UnlockRegion([System.Runtime.InteropServices.InAttribute()] uint aStartPosition, [System.Runtime.InteropServices.InAttribute()] uint aBytesToUnlock);
    
    /// <summary>
    /// Takes the target as IWMStreamEx, plus a byte count, a chunk size and an out count. The COM
    /// side fills both the returned uint and paBytesRead and decides how the chunk size is used.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern uint CopyTo([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WMOTOOLLib.IWMStreamEx pIWMStreamEx, [System.Runtime.InteropServices.InAttribute()] uint aBytesToRead, [System.Runtime.InteropServices.InAttribute()] uint aChunkSize, out uint paBytesRead);
    
    /// <summary>
    /// Returns the BSTR as a managed string and sets paCharsRead. The out argument is required at
    /// each call.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string ReadStr([System.Runtime.InteropServices.InAttribute()] uint aLength, out uint paCharsRead);
    
    /// <summary>
    /// aStream is passed in only, so the COM side cannot replace the caller's string.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern uint WriteStr([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aStream, [System.Runtime.InteropServices.InAttribute()] uint aLength);
    
    /// <summary>
    /// Same signature as the public TurnOffAuthentication, so this one is reached only through an
    /// IWMStreamEx reference.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern int WMOTOOLLib.IWMStreamEx.TurnOffAuthentication([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aProxyIID, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object paClientProxyPtr, [System.Runtime.InteropServices.InAttribute()] int lID);
    
    /// <summary>
    /// Returns the entry at ulIndex as a BSTR. The COM list sets the valid index range and its
    /// base. A failing HRESULT for a bad index is thrown as an exception.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string Item([System.Runtime.InteropServices.InAttribute()] int ulIndex);
    
    /// <summary>
    /// The EnumeratorToEnumVariantMarshaler wraps the COM IEnumVARIANT as a managed IEnumerator.
    /// This public method is what lets foreach walk an instance, and each element arrives as an
    /// object converted from a VARIANT. FRestricted hides the member from scripting clients but not
    /// from C#.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    public virtual extern System.Collections.IEnumerator GetEnumerator();
    
    /// <summary>
    /// Takes no arguments and returns nothing. Any state it changes is held by the COM object, not
    /// by this wrapper.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Refresh();
    
    /// <summary>
    /// Whatever the name suggests, the result is a managed string converted from a BSTR, not an
    /// IWMStream.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string ToStream();
}

/// <summary>
/// Created the same way from its own Guid, and exposes only the five message methods, at DispIds 7
/// to 11.
/// </summary>
[System.Runtime.InteropServices.ComImportAttribute()]
[System.Runtime.InteropServices.GuidAttribute("ff499234-9447-11d4-97c1-00104b0749c0")]
[System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
public class WMMessageHandlerClass : IWMMessageHandler, WMMessageHandler {
    
    /// <summary>
    /// Late-bound callers use DispId 7 for ShowError on this class, but WMMsgHandler42Class uses 6
    /// for the same name. DispIds cached for one class do not work for the other.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(7)]
    public virtual extern void ShowError([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bsMsg);
    
    /// <summary>
    /// Takes one BSTR and returns nothing. The only outcome a caller can see is an exception on a
    /// failing HRESULT.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(8)]
    public virtual extern void ShowInfo([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bsMsg);
    
    /// <summary>
    /// DispId 9 here, and 8 on WMMsgHandler42Class.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(9)]
    public virtual extern void ShowWarning([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bsMsg);
    
    /// <summary>
    /// The only message method with a result: an int retval whose values are defined by the COM
    /// object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(10)]
    public virtual extern int ShowQuestion([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bsMsg);
    
    /// <summary>
    /// Passes an int position and a BSTR value. Nothing is stored in managed code, so the values
    /// exist only inside the COM object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(11)]
    public virtual extern void AddParameter([System.Runtime.InteropServices.InAttribute()] int lPos, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string newVal);
}

/// <summary>
/// Has the same five message methods as WMMessageHandlerClass, each one DispId lower. The
/// ComSourceInterfaces string is a null-separated list that ends with a double null. Implementing
/// _IWMMsgHandler42Events_Event lets managed code subscribe to events the COM object raises through
/// connection points.
/// </summary>
[System.Runtime.InteropServices.ComImportAttribute()]
[System.Runtime.InteropServices.GuidAttribute("3a7fee1a-2468-4f6f-9941-ffcd146b722b")]
[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
[System.Runtime.InteropServices.ComSourceInterfacesAttribute("WMOTOOLLib._IWMMsgHandler42Events\0\0")]
public class WMMsgHandler42Class : IWMMsgHandler42, WMMsgHandler42, _IWMMsgHandler42Events_Event {
    
    /// <summary>
    /// DispId 6. Early-bound calls through IWMMsgHandler42 use the vtable and are not affected by
    /// the different DispIds.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(6)]
    public virtual extern void ShowError([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bsMsg);
    
    /// <summary>
    /// DispId 7 is the number ShowError has on WMMessageHandlerClass, so a late-bound call by
    /// DispId on the wrong class reaches a different method.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(7)]
    public virtual extern void ShowInfo([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bsMsg);
    
    /// <summary>
    /// DispId 8, one message string, no result.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(8)]
    public virtual extern void ShowWarning([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bsMsg);
    
    /// <summary>
    /// Returns an int retval, as on the other handler class.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(9)]
    public virtual extern int ShowQuestion([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bsMsg);
    
    /// <summary>
    /// The signature matches the other class's AddParameter exactly; only the DispId differs.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(10)]
    public virtual extern void AddParameter([System.Runtime.InteropServices.InAttribute()] int lPos, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string newVal);
}

/// <summary>
/// Created from its own Guid. For several members, the C# compiler applies default values for
/// omitted optional arguments at each call site; the COM object does not.
/// </summary>
[System.Runtime.InteropServices.ComImportAttribute()]
[System.Runtime.InteropServices.GuidAttribute("ed9bc32e-8d33-11d4-97ba-00104b0749c0")]
[System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
public class WMNlsHandlerClass : IWMNlsHandler, WMNlsHandler {
    
    /// <summary>
    /// The put accessor of the COM property aWMNlsLanguage, kept as a SpecialName method. It takes
    /// a WMNlsLanguage interface pointer, and no getter is declared on this class.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialNameAttribute()]
    [System.Runtime.InteropServices.DispIdAttribute(1)]
    public virtual extern void let_aWMNlsLanguage([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WMNlsLanguage ppIWMNlsLanguage);
    
    /// <summary>
    /// The getter of a property that takes a section name and a key. If pIWMNlsPlaceHolder is
    /// omitted, the compiler passes a DispatchWrapper holding null, so the COM side receives a null
    /// IDispatch.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialNameAttribute()]
    [System.Runtime.InteropServices.DispIdAttribute(8)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string get_aCachedValueEx([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aCommonSectionName, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aKey, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] object pIWMNlsPlaceHolder);
    
    /// <summary>
    /// Takes a module name and a section name and returns a BSTR produced by the COM object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(9)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string BuildNlsSection([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aModuleName, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aSectionName);
    
    /// <summary>
    /// Takes only a key and the optional placeholder. LoadNlsString2 and LoadNlsStringEx also take
    /// the language and two section strings explicitly.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(10)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string LoadNlsString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aKey, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] object pIWMNlsPlaceHolder);
    
    /// <summary>
    /// Each omitted string defaults to "". So LoadNlsString2(aKey: "k") sends empty strings for
    /// aWMLanguage, aSec and aSecCom plus a null dispatch placeholder. Named arguments are needed
    /// to skip the earlier parameters.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(11)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string LoadNlsString2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aWMLanguage, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aSec, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aSecCom, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aKey, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] object pIWMNlsPlaceHolder);
    
    /// <summary>
    /// Returns a bool and delivers the text through out paNLSText. The attribute gives that
    /// parameter a default of "0", but an out argument can never be omitted in C#, so the default
    /// has no effect on C# callers. FHidden hides the method from browsers, but it can still be
    /// called.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(12)]
    [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
    public virtual extern bool LoadNlsStringEx([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aWMLanguage, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aSec, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aSecCom, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aKey, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] object pIWMNlsPlaceHolder, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("0")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] out string paNLSText);
    
    /// <summary>
    /// hWnd is marshaled to a VARIANT according to its runtime type. Omitted arguments take the
    /// declared defaults, so NlsInitWndObjectEx(h) sends (h, "", "", "", 4).
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(13)]
    [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
    public virtual extern void NlsInitWndObjectEx(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object hWnd, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aWMLanguage = "", 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aSec = "", 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aSecCom = "", 
                    [System.Runtime.InteropServices.InAttribute()] int nMode = 4);
    
    /// <summary>
    /// Same pattern as NlsInitWndObjectEx, with hMenu instead of hWnd, the same defaults, and
    /// DispId 14 instead of 13.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(14)]
    [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
    public virtual extern void NlsInitMenuObjectEx(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object hMenu, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aWMLanguage = "", 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aSec = "", 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aSecCom = "", 
                    [System.Runtime.InteropServices.InAttribute()] int nMode = 4);
    
    /// <summary>
    /// All three strings are required and nothing is returned, so a caller learns of failure only
    /// through an exception.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(15)]
    public virtual extern void ClearCachedValue([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aModuleName, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aSectionName, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string aKey);
}

}
