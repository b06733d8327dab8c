/*
 * Creatable COM class exposing a full-text parser: CreateParser receives a session as IDispatch,
 * Parse and GetChunks each take a BSTR string and return one, and all the work happens in the COM
 * object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Security;

namespace BrabeVik
{
    /// <summary>
    /// ComSourceInterfaces names the event interface in a null-separated list, which the runtime
    /// uses to hook up the events declared through _IWMFulltextParserEvents_Event.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("BrabeVik._IWMFulltextParserEvents\0\0"), Guid("EF40B867-BB9C-11D4-B435-0001021F035F"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class WMFulltextParserClass : IWMFulltextParser, WMFulltextParser, _IWMFulltextParserEvents_Event
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Parse([In, MarshalAs(UnmanagedType.BStr)] string szInput);
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern void CreateParser([In, MarshalAs(UnmanagedType.IDispatch)] object lpDispSession);
        
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetChunks([In, MarshalAs(UnmanagedType.BStr)] string szInputSearchterm);
    }
}
