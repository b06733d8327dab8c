/*
 * Exposes a COM collection of search items that supports indexed lookup, appending, inserting,
 * removing and clearing, with each call forwarded to the COM object.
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
    [ComImport, DefaultMember("Item"), Guid("F550F917-905F-11D4-B403-0001021F035F"), TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface IWMSearchItems : IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMSearchItem Item([In] int lIndex);
        /// <summary>
        /// DispId -4 is the standard new-enum member, and the custom marshaler wraps the returned
        /// IEnumVARIANT as an IEnumerator, which lets foreach walk the collection.
        /// </summary>
        [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))]
        new IEnumerator GetEnumerator();
        /// <summary>
        /// newItem crosses as a VARIANT, so any value the COM side accepts can be passed, and the
        /// created item comes back as WMSearchItem.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMSearchItem Add([MarshalAs(UnmanagedType.Struct), In] object newItem);
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMSearchItem InsertAt([In] int lIndex, [In] int lItem);
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveAt([In] int lIndex);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveAll();
    }
}
