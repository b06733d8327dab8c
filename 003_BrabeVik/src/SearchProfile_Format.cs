/*
 * Profile formats with explicit values, -1 for NotSpecified, then 0 and 1, so reordering the
 * members does not change the codes.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security;

namespace BrabeVik
{
    [Guid("A394C1F1-A9BD-11D4-B41D-0001021F035F")]
    public enum SearchProfile_Format
    {
        SearchProfile_Format_NotSpecified = -1,
        SearchProfile_Format_WDF = 0,
        SearchProfile_Format_XML = 1
    }
}
