/*
 * Holds only NotSpecified at -1; other integer codes can still be cast to this int-based enum.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security;

namespace BrabeVik
{
    [Guid("4B46BBA1-898E-11D4-B3FB-0001021F035F")]
    public enum Search_ObjectTypeValues
    {
        Search_ObjectTypeNotSpecified = -1
    }
}
