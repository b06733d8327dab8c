' When a row of the final-indexing grid is clicked, the entry's configuration and its connection
' name are loaded from the database into a shared runtime table. For SQL-Command entries, the SQL
' tab is then filled from that table. A separate button opens the connection dialog.
Namespace CALDATOR
Partial Public Class frmProfileDesigner
    Inherits System.Windows.Forms.Form

#Region "Events Final Index"
    Private Sub TBPM_PROFILE_FINAL_INDEXINGDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TBPM_PROFILE_FINAL_INDEXINGDataGridView.CellClick
        Try

            ' The tabs stay disabled on the first tab unless an SQL-Command entry loads, so other
            ' entries leave them locked.
            TabControlFinalIndices.Enabled = False
            TabControlFinalIndices.SelectedIndex = 0

            Dim CURRENT_ROW_INDEX As Integer = TBPM_PROFILE_FINAL_INDEXINGDataGridView.CurrentRow.Index
            ' Column 0 holds the entry GUID; rows with no positive GUID load nothing.
            Dim CURRENT_GUID As Integer = TBPM_PROFILE_FINAL_INDEXINGDataGridView.Item(0, CURRENT_ROW_INDEX).Value


            If CURRENT_GUID > 0 Then
                ' The join adds the connection's BEZEICHNUNG as CON_STRING.
                Dim COM As String = String.Format("SELECT T.*, T1.BEZEICHNUNG AS CON_STRING FROM TBPM_PROFILE_FINAL_INDEXING T,TBPM_CONNECTION T1 WHERE T.GUID = {0} AND T.CONNECTION_ID = T1.GUID ", CURRENT_GUID)
                ModuleRuntimeVariables.CURRENT_DT_SQL_CONFIG_TABLE = ClassDatabase.Return_Datatable(COM, True)

                Dim CURRENT_LOADING_TYPE = TBPM_PROFILE_FINAL_INDEXINGDataGridView.Item(2, CURRENT_ROW_INDEX).Value
                ' Column 2 holds the loading type, and column 1 holds the index name.
                If CURRENT_LOADING_TYPE = "SQL-Command" Then
                    Dim CURRENT_INDEX_OBJECT = TBPM_PROFILE_FINAL_INDEXINGDataGridView.Item(1, CURRENT_ROW_INDEX).Value
                    TabControlFinalIndices.SelectedIndex = 1
                    cmbIndexe2.Text = CURRENT_INDEX_OBJECT


                    ' Rows(0) throws if the join found no row, which the Catch then reports.
                    cmbConnection.SelectedValue = ModuleRuntimeVariables.CURRENT_DT_SQL_CONFIG_TABLE.Rows(0).Item("CONNECTION_ID")
                    cmbConnection.FindStringExact(ModuleRuntimeVariables.CURRENT_DT_SQL_CONFIG_TABLE.Rows(0).Item("CON_STRING"))

                    SQL_COMMANDTextBox.Text = ModuleRuntimeVariables.CURRENT_DT_SQL_CONFIG_TABLE.Rows(0).Item("SQL_COMMAND")
                    TabControlFinalIndices.Enabled = True
                End If


            End If

        Catch ex As Exception
            MsgBox("Error loading the entry: " & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub


#End Region
    Private Sub btnShowConnections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowConnections.Click
        frmConnection.ShowDialog()
    End Sub
End Class
End Namespace
