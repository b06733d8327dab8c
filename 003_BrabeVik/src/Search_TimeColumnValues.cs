/*
 * NotSpecified is -1, so CheckedOut, which has no initializer, takes the next value, 0.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security;

namespace BrabeVik
{
    [Guid("4B46BBA3-898E-11D4-B3FB-0001021F035F")]
    public enum Search_TimeColumnValues
    {
        Search_TimeColumnNotSpecified = -1,
        Search_TimeColumnCheckedOut
    }
}
