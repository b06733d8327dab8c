/*
 * Value kinds returned by GetValueType, numbered from 0 for Default to 6 for Fulltext in
 * declaration order, so the member order fixes the codes.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security;

namespace BrabeVik
{
    [Guid("D41B07D1-947C-11D4-B406-0001021F035F")]
    public enum SearchItem_ValueTypes
    {
        SearchItem_ValueType_Default,
        SearchItem_ValueType_ObjectType,
        SearchItem_ValueType_User,
        SearchItem_ValueType_Bitfield,
        SearchItem_ValueType_DateTime,
        SearchItem_ValueType_Boolean,
        SearchItem_ValueType_Fulltext
    }
}
