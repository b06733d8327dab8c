/*
 * Creatable COM class for one column header: new WMColumnHeaderClass() makes the runtime create
 * the COM object by the class Guid, and each extern getter forwards to that object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.CustomMarshalers;
using System.Security;

namespace BrabeVik
{
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("EA6E1397-CA87-11D4-B360-00104B067BB3")]
    public class WMColumnHeaderClass : IWMColumnHeader, WMColumnHeader
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetColumnName();

        /// <summary>
        /// Width, sort index, VType and position come back from the COM object as plain ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern int GetWidth();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern int GetSortIndex();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern int GetVType();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern int GetPos();
    }
}
