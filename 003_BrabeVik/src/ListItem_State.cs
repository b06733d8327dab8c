/*
 * Three list-item states with implicit values 0, 1 and 2, where the Guid identifies the enum to
 * COM.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security;

namespace BrabeVik
{
    [Guid("0DD07CB9-CFE0-4283-B7F2-FFE875229565")]
    public enum ListItem_State
    {
        ListItemState_Normal,
        ListItemState_SetOperator,
        ListItemState_Bold
    }
}
