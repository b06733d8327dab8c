/*
 * Declares the managed view of a COM search-item object. Three getters return WMListItems
 * collections, others return strings, enum codes or raw int codes, and CheckStrValue has the
 * object test a candidate string. Every call goes to the COM object, and the interface keeps no
 * state of its own.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Security;

namespace BrabeVik
{
    /// <summary>
    /// Dual and non-extensible: callers may bind through the vtable or through IDispatch with the
    /// DispIds below, and the member set is fixed, so adding, removing or reordering members here
    /// breaks vtable binding.
    /// </summary>
    [Guid("F550F914-905F-11D4-B403-0001021F035F"), ComImport, TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface IWMSearchItem
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetOperatorListItems();

        [DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetValueListItems();

        [DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        WMListItems GetRelationListItems();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetName();

        [DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetColumnName();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        SearchItem_EditTypes GetEditType();

        [DispId(12), MethodImpl(MethodImplOptions.InternalCall)]
        SearchItem_ValueTypes GetValueType();

        [DispId(13), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetOperatorName();

        [DispId(14), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetRelationName();

        [DispId(0x11), MethodImpl(MethodImplOptions.InternalCall)]
        int GetVTType();

        [DispId(0x12), MethodImpl(MethodImplOptions.InternalCall)]
        int GetPDType();

        [DispId(0x13), MethodImpl(MethodImplOptions.InternalCall)]
        bool CheckStrValue([In, MarshalAs(UnmanagedType.BStr)] string newVal);
    }
}
