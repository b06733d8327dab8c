/*
 * Read-only COM collection of search profiles. Item fetches one profile by int index, and
 * GetEnumerator, at the standard new-enum DispId -4, is marshalled from IEnumVARIANT to
 * IEnumerator so foreach works. DefaultMember makes Item the default member for late-bound
 * callers.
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
    [TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), ComImport, DefaultMember("Item"), Guid("2401A227-ABDF-11D4-B420-0001021F035F")]
    public interface IWMSearchProfiles : IEnumerable
    {
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMSearchProfile Item([In] int lIndex);
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))]
        new IEnumerator GetEnumerator();
    }
}
