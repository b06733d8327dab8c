/*
 * Exposes a one-method dual COM interface whose Sleep call is dispatched under ID 3.
 */
using System;
using System.Runtime.InteropServices;

namespace WMOTOOLLib
{
    [ComImport, Guid("76AE7435-07D2-11D5-9830-00104B0749C0")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWMSleep
    {
        [DispId(3)]
        void Sleep();
    }
}
