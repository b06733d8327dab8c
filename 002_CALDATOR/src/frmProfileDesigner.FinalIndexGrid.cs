namespace CALDATOR
{
    public partial class frmProfileDesigner : global::System.Windows.Forms.Form
    {
        private void TBPM_PROFILE_FINAL_INDEXINGDataGridView_CellClick(object sender, global::System.Windows.Forms.DataGridViewCellEventArgs e)
        {
            int rowIndex;
            int guid;
            string sql;
            object fieldName;

            try
            {
                TabControlFinalIndices.Enabled = false;
                TabControlFinalIndices.SelectedIndex = 0;
                rowIndex = TBPM_PROFILE_FINAL_INDEXINGDataGridView.CurrentRow.Index;
                guid = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(TBPM_PROFILE_FINAL_INDEXINGDataGridView[0, rowIndex].Value);
                if (guid > 0)
                {
                    // Sql-Daten auslesen
                    sql = string.Format(
                        "SELECT T.*, T1.BEZEICHNUNG AS CON_STRING FROM TBPM_PROFILE_FINAL_INDEXING T,TBPM_CONNECTION T1 WHERE T.GUID = {0} AND T.CONNECTION_ID = T1.GUID ",
                        guid);
                    ModuleRuntimeVariables.CURRENT_DT_SQL_CONFIG_TABLE =
                        (global::System.Data.DataTable)ClassDatabase.Return_Datatable(sql, true);

                    // Wenn ein SQL-Befehl gesetzt ist den Tab entsprechend vorbelegen
                    if (
                        global::Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(
                            TBPM_PROFILE_FINAL_INDEXINGDataGridView[2, rowIndex].Value, "SQL-Command", false))
                    {
                        fieldName = TBPM_PROFILE_FINAL_INDEXINGDataGridView[1, rowIndex].Value;

                        TabControlFinalIndices.Enabled = true;
                        TabControlFinalIndices.SelectedIndex = 1;
                        cmbIndexe2.Text = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(fieldName);
                        cmbConnection.SelectedValue =
                            ModuleRuntimeVariables.CURRENT_DT_SQL_CONFIG_TABLE.Rows[0]["CONNECTION_ID"];
                        cmbConnection.FindStringExact(
                            global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(
                                ModuleRuntimeVariables.CURRENT_DT_SQL_CONFIG_TABLE.Rows[0]["CON_STRING"]));
                        SQL_COMMANDTextBox.Text =
                            global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(
                                ModuleRuntimeVariables.CURRENT_DT_SQL_CONFIG_TABLE.Rows[0]["SQL_COMMAND"]);
                    }
                }
            }
            catch (global::System.Exception ex)
            {
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                global::System.Exception ex2 = ex;
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void btnShowConnections_Click(object sender, global::System.EventArgs e)
        {
            global::CALDATOR.My.MyProject.Forms.frmConnection.ShowDialog();
        }
    }
}
