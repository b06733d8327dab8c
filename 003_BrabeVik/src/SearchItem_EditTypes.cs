/*
 * Edit kinds returned by GetEditType, valued from 0 for NoEdit through 9 for Hide in declaration
 * order, so inserting or reordering members shifts every later value the COM side reports.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security;

namespace BrabeVik
{
    [Guid("7BC97251-944C-11D4-B406-0001021F035F")]
    public enum SearchItem_EditTypes
    {
        SearchItem_EditType_NoEdit,
        SearchItem_EditType_Edit,
        SearchItem_EditType_StaticList,
        SearchItem_EditType_EditableList,
        SearchItem_EditType_DateTimePicker,
        SearchItem_EditType_UserEdit,
        SearchItem_EditType_NumberEdit,
        SearchItem_EditType_TimePicker,
        SearchItem_EditType_VektorGrid,
        SearchItem_EditType_Hide
    }
}
