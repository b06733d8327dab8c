/*
 * Walks every control on the designer panel, finds its rows in the index definition table
 * BrilaZo.VWPM_CONTROL_INDEX, and writes the control's current value to the active document's
 * index field only when it differs from the value already stored there. Text boxes, combo boxes,
 * date pickers and check boxes write one value. Data grids write their non-empty rows as an array.
 * Names starting with "[%VKT" are read with ReturnVektor_IndexValue and written with
 * Return_PM_VEKTOR plus Indexiere_VektorfeldPM instead of Indexiere_File. The return value is true
 * on any failure, with the text left in the errmessage field, and false when all matched controls
 * passed.
 */
using System;
using System.Data;
using System.Diagnostics;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace CALDATOR
{
    public partial class frmValidator : Form
    {
        // Überprüft vor Update die Indexe auf Format bzw. Eingabe
        public object Check_UpdateIndexe()
        {
            // Value buffers shared by all controls in the loop; each branch resizes its buffer to
            // the needed length before filling it, so leftovers from an earlier control are cut
            // off or overwritten.
            string[] txtValues = null;
            string[] cmbValues = null;
            object[] dateValues = null;
            string chkVektorValue = null;
            string[] chkValues = null;
            // Collects one entry per non-empty grid row; strWD_VEC_VAL below builds the joined
            // text of one TABLE row.
            string[] vec_array = null;
            string strWD_VEC_VAL = null;

            // Any exception outside the text box branch lands in the outer catch, which ends the
            // method with true.
            try
            {
                // Each row describes one index binding: control name and type, index name, and the
                // VALIDATION, READ_ONLY and SQL_UEBERPRUEFUNG settings.
                DataTable idxtbl = BrilaZo.VWPM_CONTROL_INDEX;
                // Set on the first failure and never reset, so one failed control makes the whole
                // method return true.
                bool BOOLvalidationError = false;

                // Every control is checked against every table row, so a control bound by several
                // rows is handled once per matching row.
                foreach (Control ctrl in pnldesigner.Controls)
                {
                    // Reset for each control; it holds the input text and is later replaced by the
                    // vector or log string built from it.
                    string CTRLidxName = "";
                    // Go thru all DataSet-Entrys
                    foreach (DataRow row in idxtbl.Rows)
                    {
                        // search index for selected Control
                        if (Operators.ConditionalCompareObjectEqual(row["CTRL_TYPE"], "LBL", false))
                        {
                            // Label rows carry no input and are skipped before their columns are
                            // converted.
                            continue;
                        }

                        string idx_name = Conversions.ToString(row["INDEX_NAME"]);
                        // VALIDATION marks the field as required; the missing-input checks below
                        // only raise an error when it is true.
                        bool validation = Conversions.ToBoolean(row["VALIDATION"]);
                        bool readonly1 = Conversions.ToBoolean(row["READ_ONLY"]);
                        string ctrl_typ = Conversions.ToString(row["CTRL_TYPE"]);
                        string guid = Conversions.ToString(row["GUID"]);
                        object ctrl_name = row["CTRL_NAME"];

                        // Find own control
                        if (Operators.ConditionalCompareObjectEqual(row["CTRL_NAME"], ctrl.Name, false) &
                            (!readonly1 | Operators.ConditionalCompareObjectNotEqual(row["SQL_UEBERPRUEFUNG"], "", false)) &
                            idx_name != "DD PM-ONLY FOR DISPLAY")
                        {
                            // Written only when the settings ask for more than errors, so normal
                            // runs keep the log to failures.
                            if (!ModuleMySettings.LogErrorsOnly)
                                ClassLogger.Add(" >> Indexierung für Control (" + guid + ") '" + ctrl_name + "' gestartet. Indexname '" + idx_name + "'", false);

                            // A matched row with an empty index name is logged and skipped; this
                            // does not count as a validation error.
                            if (idx_name == "")
                            {
                                ClassLogger.Add(" >> Indexname is unexpected empty.", false);
                            }
                            else
                            {
                                // The branch is chosen by the exact runtime type name, so a
                                // control derived from one of these types matches none of the
                                // branches and is ignored.
                                string ctrlType = ctrl.GetType().ToString();
                                // Validate all Data Types
                                if (ctrlType == "System.Windows.Forms.TextBox")
                                {
                                    try
                                    {
                                        // The non-short-circuit & means Check_Missing runs even
                                        // when validation is false, but only a required field
                                        // turns a missing value into an error. The box is coloured
                                        // red so the user can find it, and the break leaves only
                                        // the loop over table rows, not the loop over controls.
                                        if (Operators.ConditionalCompareObjectEqual(Check_Missing(ctrl, "txt"), true, false) & validation)
                                        {
                                            BOOLvalidationError = true;
                                            errmessage = "Missing input in textbox '" + ctrl.Name + "'";
                                            ctrl.BackColor = Color.Red;
                                            break;
                                        }
                                        // The input text is kept before the stored value is read
                                        // so the two can be compared.
                                        CTRLidxName = ctrl.Text;

                                        object txtWDValue;
                                        // The current value comes from the profile vector for
                                        // "[%VKT" names and from the document's own variable
                                        // otherwise.
                                        if (idx_name.StartsWith("[%VKT"))
                                        {
                                            txtWDValue = ReturnVektor_IndexValue(idx_name);
                                        }
                                        else
                                        {
                                            // A null result is turned into "" below, so an empty
                                            // text box compared with an unset field counts as
                                            // unchanged.
                                            txtWDValue = aktivesDokument.GetVariableValue(idx_name);
                                            if (!Information.IsNothing(txtWDValue))
                                            {
                                                // A multi-value field comes back as an object array,
                                                // and its ToString gives the type name. Only the
                                                // first element is compared: stored {"A","B"} with
                                                // input "A" counts as unchanged.
                                                if (txtWDValue.ToString() == "System.Object[]")
                                                {
                                                    Array wdValues = (Array)txtWDValue;
                                                    if (wdValues.Length == 1)
                                                    {
                                                        txtWDValue = wdValues.GetValue(0);
                                                    }
                                                    else
                                                    {
                                                        // With more than one stored value the first is still
                                                        // used, and the log records that the rest were
                                                        // ignored.
                                                        ClassLogger.Add(" >> Vectorfield " + idx_name + "' contains more then one value - First value will be used", false);
                                                        txtWDValue = wdValues.GetValue(0);
                                                    }
                                                }
                                            }
                                            else
                                            {
                                                // An unset field is compared as "" so that it
                                                // matches an empty input.
                                                txtWDValue = "";
                                            }
                                        }

                                        // Only a changed value is written; an equal value leaves
                                        // the document untouched and the log index empty.
                                        if (Information.IsNothing(txtWDValue) || Operators.ConditionalCompareObjectNotEqual(txtWDValue, CTRLidxName, false))
                                        {
                                            if (idx_name.StartsWith("[%VKT"))
                                            {
                                                // The input is rewritten by Return_PM_VEKTOR into
                                                // the form the vector index expects, using the index
                                                // name.
                                                CTRLidxName = Conversions.ToString(Return_PM_VEKTOR(CTRLidxName, idx_name));
                                                // In these calls a true result from
                                                // Indexiere_VektorfeldPM is treated as failure,
                                                // while Indexiere_File signals failure with false.
                                                if (Operators.ConditionalCompareObjectEqual(Indexiere_VektorfeldPM(CTRLidxName, Conversions.ToString(PROFIL_VEKTORINDEX)), true, false))
                                                {
                                                    BOOLvalidationError = true;
                                                    errmessage = "Fehler beim Indexieren Textbox als VEKTOR - ERROR: " + idxerr_message;
                                                    break;
                                                }
                                            }
                                            else
                                            {
                                                // Indexiere_File takes an array, so the single text
                                                // value is wrapped in a one-element array.
                                                Array.Resize(ref txtValues, 1);
                                                txtValues[0] = CTRLidxName;
                                                // On failure idxerr_message supplies the cause,
                                                // which is added to errmessage.
                                                if (Operators.ConditionalCompareObjectEqual(Indexiere_File(aktivesDokument, idx_name, txtValues), false, false))
                                                {
                                                    BOOLvalidationError = true;
                                                    errmessage = "Fehler beim Indexieren Textbox - ERROR: " + idxerr_message;
                                                    break;
                                                }
                                                // Only when a log index is configured is the change
                                                // also recorded. The string is built from the new
                                                // value, the old value read above and the index
                                                // name, and its write result is not checked.
                                                if (Operators.ConditionalCompareObjectNotEqual(PROFIL_LOGINDEX, "", false))
                                                {
                                                    CTRLidxName = Conversions.ToString(Return_LOGString(CTRLidxName, Conversions.ToString(txtWDValue), idx_name));
                                                    Indexiere_VektorfeldPM(CTRLidxName, Conversions.ToString(PROFIL_LOGINDEX));
                                                }
                                            }
                                        }
                                    }
                                    catch (Exception ex)
                                    {
                                        // The line number comes from the innermost frame of the
                                        // exception's stack trace, so it points at the method that
                                        // threw.
                                        StackTrace st = new StackTrace(ex, true);
                                        Interaction.MsgBox("Unvorhergesehener Fehler in Check_UpdateIndexe TextBox: \r\n" + ex.Message + "\r\nLine: " + st.GetFrame(0).GetFileLineNumber().ToString(), MsgBoxStyle.Critical, "Error:");
                                        ClassLogger.Add("Unvorhergesehener Fehler in Check_UpdateIndexe:" + ex.Message + " - Line: " + st.GetFrame(0).GetFileLineNumber().ToString(), true);
                                        // This path shows a message box and returns at once, so
                                        // the controls after this text box are not processed.
                                        return true;
                                    }
                                }
                                else if (ctrlType == "System.Windows.Forms.ComboBox")
                                {
                                    ComboBox cList = (ComboBox)ctrl;
                                    // A required combo box with nothing selected is an error; one
                                    // that is not required and has no selection is skipped without
                                    // writing.
                                    if (cList.SelectedIndex == -1 & validation)
                                    {
                                        BOOLvalidationError = true;
                                        errmessage = "Please Choose an entry out of ComboBox '" + cList.Name + "'";
                                        break;
                                    }
                                    if (cList.SelectedIndex != -1)
                                    {
                                        CTRLidxName = cList.Text;

                                        string cmbWDValue;
                                        // The stored value is converted to a string for an
                                        // ordinal, case-sensitive comparison with the displayed
                                        // text.
                                        if (idx_name.StartsWith("[%VKT"))
                                            cmbWDValue = Conversions.ToString(ReturnVektor_IndexValue(idx_name));
                                        else
                                            cmbWDValue = Conversions.ToString(aktivesDokument.GetVariableValue(idx_name));

                                        // CompareString with false compares as binary, so "abc"
                                        // and "ABC" count as different and trigger a write.
                                        if (Operators.CompareString(cmbWDValue, CTRLidxName, false) != 0)
                                        {
                                            if (idx_name.StartsWith("[%VKT"))
                                            {
                                                CTRLidxName = Conversions.ToString(Return_PM_VEKTOR(CTRLidxName, idx_name));
                                                if (Operators.ConditionalCompareObjectEqual(Indexiere_VektorfeldPM(CTRLidxName, Conversions.ToString(PROFIL_VEKTORINDEX)), true, false))
                                                {
                                                    BOOLvalidationError = true;
                                                    errmessage = "Fehler beim Indexieren Combobox als VEKTOR - ERROR: " + idxerr_message;
                                                    break;
                                                }
                                            }
                                            else
                                            {
                                                Array.Resize(ref cmbValues, 1);
                                                cmbValues[0] = CTRLidxName;
                                                if (Operators.ConditionalCompareObjectEqual(Indexiere_File(aktivesDokument, idx_name, cmbValues), false, false))
                                                {
                                                    // The list is opened so the user sees where the
                                                    // failed value must be chosen.
                                                    cList.DroppedDown = true;
                                                    BOOLvalidationError = true;
                                                    errmessage = "Fehler beim Indexieren Combobox - ERROR: " + idxerr_message;
                                                    break;
                                                }
                                                if (Operators.ConditionalCompareObjectNotEqual(PROFIL_LOGINDEX, "", false))
                                                {
                                                    CTRLidxName = Conversions.ToString(Return_LOGString(CTRLidxName, cmbWDValue, idx_name));
                                                    Indexiere_VektorfeldPM(CTRLidxName, Conversions.ToString(PROFIL_LOGINDEX));
                                                }
                                            }
                                        }
                                    }
                                }
                                else if (ctrlType == "System.Windows.Forms.DateTimePicker")
                                {
                                    // The date is handled as text throughout; both the compare and
                                    // the write go through string conversion.
                                    DateTimePicker cDate = (DateTimePicker)ctrl;
                                    // DateTime.ToString yields formatted text, so this string
                                    // comparison decides whether a required date counts as
                                    // missing.
                                    if (validation & cDate.Value.ToString() == string.Empty)
                                    {
                                        BOOLvalidationError = true;
                                        errmessage = "Please Choose DateValue for field'" + cDate.Name + "'";
                                        break;
                                    }
                                    // A picker whose value formats as "01.01.0001 00:00:00" is
                                    // treated as having no date, and nothing is written.
                                    if (cDate.Value.ToString() != "01.01.0001 00:00:00")
                                    {
                                        CTRLidxName = Conversions.ToString(cDate.Value);

                                        string dateWDValue;
                                        if (idx_name.StartsWith("[%VKT"))
                                            dateWDValue = Conversions.ToString(ReturnVektor_IndexValue(idx_name));
                                        else
                                            dateWDValue = Conversions.ToString(aktivesDokument.GetVariableValue(idx_name));

                                        // If the conversion gives null, the stored value is
                                        // replaced by the text of 1 January 1900 before the
                                        // comparison.
                                        if (Information.IsNothing(dateWDValue))
                                            dateWDValue = Conversions.ToString(Conversions.ToDate("01.01.1900"));

                                        // Both sides are strings here, so the same instant in two
                                        // different formats counts as a change.
                                        if (Operators.CompareString(dateWDValue, CTRLidxName, false) != 0)
                                        {
                                            if (idx_name.StartsWith("[%VKT"))
                                            {
                                                CTRLidxName = Conversions.ToString(Return_PM_VEKTOR(CTRLidxName, idx_name));
                                                if (Operators.ConditionalCompareObjectEqual(Indexiere_VektorfeldPM(CTRLidxName, Conversions.ToString(PROFIL_VEKTORINDEX)), true, false))
                                                {
                                                    BOOLvalidationError = true;
                                                    errmessage = "Fehler beim Indexieren DatePicker als VEKTOR - ERROR: " + idxerr_message;
                                                    break;
                                                }
                                            }
                                            else
                                            {
                                                Array.Resize(ref dateValues, 1);
                                                // The text is parsed back to a date so the field
                                                // receives a date, not a string.
                                                dateValues[0] = Conversions.ToDate(CTRLidxName);
                                                if (Operators.ConditionalCompareObjectEqual(Indexiere_File(aktivesDokument, idx_name, dateValues), false, false))
                                                {
                                                    BOOLvalidationError = true;
                                                    errmessage = "Fehler beim Indexieren DatePicker- ERROR: " + idxerr_message;
                                                    break;
                                                }
                                                if (Operators.ConditionalCompareObjectNotEqual(PROFIL_LOGINDEX, "", false))
                                                {
                                                    CTRLidxName = Conversions.ToString(Return_LOGString(CTRLidxName, dateWDValue, idx_name));
                                                    Indexiere_VektorfeldPM(CTRLidxName, Conversions.ToString(PROFIL_LOGINDEX));
                                                }
                                            }
                                        }
                                        else
                                        {
                                            // Logged so that a skipped write is visible when the
                                            // stored and entered date texts are equal.
                                            if (!ModuleMySettings.LogErrorsOnly)
                                                ClassLogger.Add(" >> Value WD ('" + dateWDValue + "') = Input-value ('" + CTRLidxName + "')", false);
                                        }
                                    }
                                    else
                                    {
                                        if (!ModuleMySettings.LogErrorsOnly)
                                            ClassLogger.Add(" >> DateValue is 01.01.0001 00:00:00", false);
                                    }
                                }
                                else if (ctrlType == "System.Windows.Forms.CheckBox")
                                {
                                    CheckBox cBool = (CheckBox)ctrl;
                                    // For vector fields this string becomes the input to
                                    // Return_PM_VEKTOR; for plain fields it is replaced later by
                                    // the log string.
                                    CTRLidxName = cBool.Checked.ToString();

                                    bool chkOldValue;
                                    if (idx_name.StartsWith("[%VKT"))
                                    {
                                        // An empty vector value counts as false, so an unchecked
                                        // box over an empty vector entry is not written.
                                        chkVektorValue = Conversions.ToString(ReturnVektor_IndexValue(idx_name));
                                        if (string.IsNullOrEmpty(chkVektorValue))
                                            chkOldValue = false;
                                        else
                                            chkOldValue = Conversions.ToBoolean(chkVektorValue);
                                    }
                                    else
                                    {
                                        object chkWDValue = aktivesDokument.GetVariableValue(idx_name);
                                        // An unset field also counts as false, so only checking
                                        // the box causes a write in that case.
                                        if (Information.IsNothing(chkWDValue))
                                        {
                                            chkOldValue = false;
                                        }
                                        else
                                        {
                                            object chkFirstValue;
                                            // As with text boxes, only the first element of a
                                            // multi-value field is used as the old state.
                                            if (chkWDValue.ToString() == "System.Object[]")
                                            {
                                                Array wdValues = (Array)chkWDValue;
                                                if (wdValues.Length == 1)
                                                {
                                                    chkFirstValue = wdValues.GetValue(0);
                                                }
                                                else
                                                {
                                                    ClassLogger.Add(" >> Vectorfield " + idx_name + "' contains more then one value - First value will be used", false);
                                                    chkFirstValue = wdValues.GetValue(0);
                                                }
                                            }
                                            else
                                            {
                                                chkFirstValue = chkWDValue;
                                            }
                                            // ToBoolean accepts numeric values as well, so a
                                            // stored 1 becomes true and 0 becomes false.
                                            chkOldValue = Conversions.ToBoolean(chkFirstValue);
                                        }
                                    }

                                    // A write happens only when the state changes, e.g. stored
                                    // false with the box checked gives chkValues[0] = "1".
                                    if (chkOldValue != cBool.Checked)
                                    {
                                        // Plain fields store the state as "1" or "0"; vector
                                        // fields receive the "True"/"False" form from
                                        // Checked.ToString instead.
                                        Array.Resize(ref chkValues, 1);
                                        if (cBool.Checked)
                                            chkValues[0] = "1";
                                        else
                                            chkValues[0] = "0";

                                        if (idx_name.StartsWith("[%VKT"))
                                        {
                                            // Built from the Checked text rather than from
                                            // chkValues, so the vector index receives "True" or
                                            // "False".
                                            CTRLidxName = Conversions.ToString(Return_PM_VEKTOR(cBool.Checked.ToString(), idx_name));
                                            if (Operators.ConditionalCompareObjectEqual(Indexiere_VektorfeldPM(CTRLidxName, Conversions.ToString(PROFIL_VEKTORINDEX)), true, false))
                                            {
                                                BOOLvalidationError = true;
                                                errmessage = "Fehler beim Indexieren Checkbox als VEKTOR - ERROR: " + idxerr_message;
                                                break;
                                            }
                                        }
                                        else
                                        {
                                            // The same "1"/"0" array is written to the document
                                            // field.
                                            if (Operators.ConditionalCompareObjectEqual(Indexiere_File(aktivesDokument, idx_name, chkValues), false, false))
                                            {
                                                BOOLvalidationError = true;
                                                errmessage = "Fehler beim Indexieren Checkbox - ERROR: " + idxerr_message;
                                                break;
                                            }
                                            if (Operators.ConditionalCompareObjectNotEqual(PROFIL_LOGINDEX, "", false))
                                            {
                                                // The old value passed here is chkOldValue, read
                                                // from the field above, as "True"/"False". The
                                                // new value is "1"/"0" turned back into
                                                // "True"/"False" by ToBoolean.
                                                CTRLidxName = Conversions.ToString(Return_LOGString(Conversions.ToBoolean(chkValues[0]).ToString(), chkOldValue.ToString(), idx_name));
                                                Indexiere_VektorfeldPM(CTRLidxName, Conversions.ToString(PROFIL_LOGINDEX));
                                            }
                                        }
                                    }
                                }
                                else if (ctrlType == "System.Windows.Forms.DataGridView")
                                {
                                    // Rows count as filled only when their first cell has a value;
                                    // other cells are not checked.
                                    DataGridView dvContent = (DataGridView)ctrl;
                                    // check missing
                                    int results = 0;
                                    foreach (DataGridViewRow dvRow in dvContent.Rows)
                                    {
                                        // The grid's new-row line usually has a null first cell
                                        // and so is not counted.
                                        if (dvRow.Cells[0].Value != null)
                                            results += 1;
                                    }
                                    if (validation & results == 0)
                                    {
                                        BOOLvalidationError = true;
                                        errmessage = "Missing input in vectorfield'" + dvContent.Name + "'";
                                        break;
                                    }
                                    // An empty grid that is not required writes nothing, so the
                                    // stored values of that field are left as they are.
                                    if (results > 0)
                                    {
                                        int index = 0;
                                        foreach (DataGridViewRow dvRow in dvContent.Rows)
                                        {
                                            // Vectorfield Subtable
                                            if (ctrl_typ == "TABLE")
                                            {
                                                // For TABLE fields each filled row becomes one
                                                // entry, with its cells joined by Delimiter in
                                                // column order: cells "x" and "y" give "x",
                                                // Delimiter, "y" as one string.
                                                if (dvRow.Cells[0].Value != null)
                                                {
                                                    Array.Resize(ref vec_array, index + 1);
                                                    // All cells are joined, including any hidden or
                                                    // empty ones, so the column count sets the shape of
                                                    // each entry.
                                                    for (int col_index = 0; col_index <= dvRow.Cells.Count - 1; col_index++)
                                                    {
                                                        // The first column starts a new string, so text from
                                                        // the previous row does not carry over.
                                                        if (col_index == 0)
                                                            strWD_VEC_VAL = Conversions.ToString(dvRow.Cells[col_index].Value);
                                                        else
                                                            strWD_VEC_VAL = Conversions.ToString(Operators.ConcatenateObject(strWD_VEC_VAL + Delimiter, dvRow.Cells[col_index].Value));
                                                    }
                                                    vec_array[index] = strWD_VEC_VAL;
                                                    index += 1;
                                                }
                                            }
                                            else
                                            {
                                                // For other grid types only the first column is
                                                // kept, giving one entry per filled row.
                                                if (dvRow.Cells[0].Value != null)
                                                {
                                                    Array.Resize(ref vec_array, index + 1);
                                                    // index counts only filled rows, so vec_array has no
                                                    // gaps when rows with an empty first cell appear in
                                                    // between.
                                                    vec_array[index] = dvRow.Cells[0].Value.ToString();
                                                    index += 1;
                                                }
                                            }
                                        }
                                        // Update in Windream
                                        if (Operators.ConditionalCompareObjectEqual(Indexiere_File(aktivesDokument, idx_name, vec_array), false, false))
                                        {
                                            // Unlike the single-value branches, the whole array is
                                            // written on every run without comparing it to the
                                            // stored values, and no log entry is made.
                                            BOOLvalidationError = true;
                                            errmessage = "Fehler beim Indexieren Vektorfeld - ERROR: " + idxerr_message;
                                            break;
                                        }
                                    }
                                }
                            }
                        }
                    }
                }
                // Because a break leaves only the loop over table rows, later controls are still
                // processed; a later failure overwrites errmessage, so it holds the last error
                // found.
                return BOOLvalidationError;
            }
            catch (Exception ex)
            {
                // Same reporting as the text box catch: a message box for the user and an error
                // entry in the log.
                StackTrace st = new StackTrace(ex, true);
                Interaction.MsgBox("Unvorhergesehener Fehler in Check_UpdateIndexe: \r\n" + ex.Message + "\r\nLine: " + st.GetFrame(0).GetFileLineNumber().ToString(), MsgBoxStyle.Critical, "Error:");
                ClassLogger.Add("Unvorhergesehener Fehler in Check_UpdateIndexe:" + ex.Message + " - Line: " + st.GetFrame(0).GetFileLineNumber().ToString(), true);
                // An unexpected error is reported the same way as a validation failure, so the
                // caller cannot tell the two apart by the result.
                return true;
            }
        }
    }
}
