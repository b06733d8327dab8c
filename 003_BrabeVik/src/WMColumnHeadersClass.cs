/*
 * Creatable COM collection of column headers. Item reads one header by int index, Add appends a
 * value passed as a VARIANT and returns the resulting header, RemoveAll clears the collection, and
 * GetEnumerator lets foreach walk it.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.CustomMarshalers;
using System.Security;

namespace BrabeVik
{
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), DefaultMember("Item"), Guid("EA6E1394-CA87-11D4-B360-00104B067BB3"), ClassInterface(ClassInterfaceType.None)]
    public class WMColumnHeadersClass : IWMColumnHeaders, WMColumnHeaders, IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern WMColumnHeader Item([In] int lIndex);
        
        /// <summary>
        /// DispId -4 marks the new-enum member, and the custom marshaler turns the returned
        /// IEnumVARIANT into the IEnumerator that IEnumerable needs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))]
        public virtual extern IEnumerator GetEnumerator();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern void RemoveAll();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern WMColumnHeader Add([In, MarshalAs(UnmanagedType.Struct)] object newItem);
    }
}
