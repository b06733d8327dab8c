/*
 * Extends the search-item view with read-write state that is forwarded to the COM object on each
 * get or set: a string Value, integer Operator, Relation, LeftBrackets and RightBrackets, a
 * VARIANT-typed VarValue and a WMListItems VectorStrValues. The inherited getters are declared
 * again with new so that the vtable lists every slot in COM order, because .NET does not lay out
 * base-interface members in a derived COM interface's vtable by itself.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Security;

namespace BrabeVik
{
    [ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible), Guid("B2C92039-2DDD-4853-A607-887E9A21BEC5")]
    public interface IWMSearchItem2 : IWMSearchItem
    {
        /// <summary>
        /// Value crosses as a BSTR in both directions, and each property's get and set share one
        /// DispId, so late-bound callers reach both through the same name.
        /// </summary>
        [DispId(1)]
        string Value { [DispId(1), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(1), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(2)]
        int Operator { [DispId(2), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [param: In] set; }

        [DispId(3)]
        int Relation { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] get; [DispId(3), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(4)]
        int LeftBrackets { [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [param: In] set; }

        [DispId(5)]
        int RightBrackets { [DispId(5), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] [param: In] set; }

        /// <summary>
        /// These redeclarations must keep this position and order, after the five properties and
        /// ahead of VarValue and VectorStrValues; removing one shifts every later slot, and vtable
        /// calls then land on the wrong method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        [return: MarshalAs(UnmanagedType.Interface)]
        new WMListItems GetOperatorListItems();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
        [return: MarshalAs(UnmanagedType.Interface)]
        new WMListItems GetValueListItems();
        [DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        new WMListItems GetRelationListItems();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        new string GetName();
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        new string GetColumnName();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        new SearchItem_EditTypes GetEditType();
        [DispId(12), MethodImpl(MethodImplOptions.InternalCall)]
        new SearchItem_ValueTypes GetValueType();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        [return: MarshalAs(UnmanagedType.BStr)]
        new string GetOperatorName();
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        new string GetRelationName();

        /// <summary>
        /// UnmanagedType.Struct marshals the object as a VARIANT, so boxed primitives, strings and
        /// null cross in their VARIANT forms.
        /// </summary>
        [DispId(15)]
        object VarValue { [DispId(15), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [DispId(15), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }

        /// <summary>
        /// The collection is passed by interface pointer in both directions.
        /// </summary>
        [DispId(0x10)]
        WMListItems VectorStrValues { [DispId(0x10), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; [DispId(0x10), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }

        [DispId(0x11), MethodImpl(MethodImplOptions.InternalCall)]
        new int GetVTType();
        [DispId(0x12), MethodImpl(MethodImplOptions.InternalCall)]
        new int GetPDType();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x13)]
        new bool CheckStrValue([In, MarshalAs(UnmanagedType.BStr)] string newVal);
    }
}
