/*
 * Declares one constant, Empty, at the explicit value 0xf4240; because the enum is int-based,
 * other values can still be cast to it.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security;

namespace BrabeVik
{
    [Guid("E3D2EDA1-0974-11D5-B3BF-00010207B3F0")]
    public enum Search_ValueOperatorValues
    {
        Search_ValueOperatorEmpty = 0xf4240
    }
}
