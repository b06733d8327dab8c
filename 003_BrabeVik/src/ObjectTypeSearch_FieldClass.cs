/*
 * Codes for field kinds, exchanged with COM as plain ints; members without an initializer count up
 * from NONE at 0 to DTP at 18.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security;

namespace BrabeVik
{
    [Guid("04FC5361-B64C-11D4-B42F-0001021F035F")]
    public enum ObjectTypeSearch_FieldClass
    {
        ObjectTypeSearch_FieldClass_NONE,
        ObjectTypeSearch_FieldClass_STATIC,
        ObjectTypeSearch_FieldClass_STATICTEXT,
        ObjectTypeSearch_FieldClass_STATICFRAME,
        ObjectTypeSearch_FieldClass_ENTRYFIELD,
        ObjectTypeSearch_FieldClass_TEXTEDIT,
        ObjectTypeSearch_FieldClass_BUTTON,
        ObjectTypeSearch_FieldClass_CHECKBOX,
        ObjectTypeSearch_FieldClass_LISTBOX,
        ObjectTypeSearch_FieldClass_COMBOBOX,
        ObjectTypeSearch_FieldClass_DROPDOWNLIST,
        ObjectTypeSearch_FieldClass_DP,
        ObjectTypeSearch_FieldClass_CLIPBOARD,
        ObjectTypeSearch_FieldClass_OPTION,
        ObjectTypeSearch_FieldClass_CHECKBOXLIST,
        ObjectTypeSearch_FieldClass_LISTCTRL,
        ObjectTypeSearch_FieldClass_FLEXGRID,
        ObjectTypeSearch_FieldClass_TP,
        ObjectTypeSearch_FieldClass_DTP,
        /// <summary>
        /// VIRTUAL is set explicitly to 0x3e8, well above the sequence, so members appended after
        /// DTP keep counting from 19 and stay clear of it.
        /// </summary>
        ObjectTypeSearch_FieldClass_VIRTUAL = 0x3e8
    }
}
