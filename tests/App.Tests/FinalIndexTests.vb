' The admin console's final indices (tab "Aktionen nach erfolgreicher Indexierung"): fixed values and vector
' values, SQL-driven values and their SQL designer.
Public Class FinalIndexTests
    ''' <summary>Opens the admin console as the program does and shows the profile's final indices.</summary>
    Friend Shared Function Open() As frmProfileDesigner
        ' Tab 1 of the profile tab control holds the final indices. DoEvents lets it load before
        ' the test reads the grid and lists.
        Dim form = ShowForm(Of frmProfileDesigner)()
        form.tabctrl_Profilkonfig.SelectedIndex = 1
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' The condition is inserted into the SQL exactly as given, so Count("1 = 1") counts every row
    ''' in the table.
    ''' </summary>
    Private Shared Function Count(where As String) As Integer
        Return CInt(Scalar("SELECT COUNT(*) FROM TBPM_PROFILE_FINAL_INDEXING WHERE " & where))
    End Function

    <Fact>
    Public Sub Fixed_and_vector_values_are_inserted_from_the_DMS_index_list_and_deleted()
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                Assert.False(boxes.Shown("Fehler bei Indexe_eintragen")) ' opening lists the indices once the DMS is ready
                form.ToolStripButton2.PerformClick() ' "Neuen Index hinzufügen"
                ' The index names come from the DMS, so Titel must already be among them.
                Assert.Contains("Titel", form.cmbIndexe.Items.Cast(Of String)())
                form.cmbIndexe.SelectedItem = "Titel"
                Assert.True(form.txtindexwert_final.Visible) ' a text index takes its value as text
                form.txtindexwert_final.Text = "Geprueft"
                form.btnInsert_FinalIndex.PerformClick()
                ' The fixed value is stored with CONNECTION_ID 0. The SQL-driven row in the other
                ' test stores the GUID of its connection instead.
                Assert.Equal(1, Count("PROFIL_ID = 1 AND INDEXNAME = 'Titel' AND VALUE = 'Geprueft' AND CONNECTION_ID = 0"))

                form.ToolStripButton2.PerformClick()
                form.CheckBoxPMVEKTOR.Checked = True ' a vector value under a name of its own
                form.txtBezeichner.Text = "Kunden"
                form.txtindexwert_final.Text = "Nord"
                form.btnInsert_FinalIndex.PerformClick()
                ' The vector name is stored in INDEXNAME behind the prefix [%VKT, so Kunden
                ' becomes [%VKTKunden.
                Assert.Equal(1, Count("PROFIL_ID = 1 AND INDEXNAME = '[%VKTKunden' AND VALUE = 'Nord'"))
                ' Both rows are shown, not counting the grid's new-row placeholder.
                Assert.Equal(2, form.TBPM_PROFILE_FINAL_INDEXINGDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))

                ' Selecting cell (0, 0) makes the first row the one deleted, which the next
                ' assertions show to be Titel.
                form.TBPM_PROFILE_FINAL_INDEXINGDataGridView.CurrentCell = form.TBPM_PROFILE_FINAL_INDEXINGDataGridView(0, 0)
                form.ToolStripButton3.PerformClick() ' "Index löschen"
                Assert.True(boxes.Shown("Index erfolgreich gelöscht!"))
                Assert.Equal(0, Count("INDEXNAME = 'Titel'"))
                Assert.Equal(1, Count("INDEXNAME = '[%VKTKunden'"))
                ' Deletes the remaining vector row, so the following click meets an empty list and
                ' must not fail.
                form.ToolStripButton3.PerformClick()
                form.ToolStripButton3.PerformClick() ' the list is empty: nothing to delete
                Assert.Equal(0, Count("PROFIL_ID = 1"))
            Finally
                CloseForm(form)
                Execute("DELETE FROM TBPM_PROFILE_FINAL_INDEXING")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub An_SQL_driven_value_is_saved_with_its_connection_and_opened_in_the_SQL_designer()
        ' Adds a connection for cmbConnection to offer. Its GUID is read next and used to select
        ' it and to check the saved row.
        Execute("INSERT INTO TBPM_CONNECTION (BEZEICHNUNG, SQL_PROVIDER, SERVER, DATENBANK, USERNAME, PASSWORD, ERSTELLTWER) " &
                "VALUES ('Warenwirtschaft', 'MS-SQL', '127.0.0.1', 'CALDATOR', 'sa', 'caldator', 'TEST')")
        ' Takes the new connection's GUID as the highest one in the table.
        Dim conId = CInt(Scalar("SELECT MAX(GUID) FROM TBPM_CONNECTION"))
        Using boxes As New MessageBoxes()
            Dim designer As String = Nothing
            ' Records what the designer was opened with: the globals CURRENT_DESIGN_TYPE and
            ' CURRENT_INDEX_ID, plus the text of the designer's own SQL_COMMANDTextBox, found by
            ' name anywhere in its control tree. The close is queued on the form's thread.
            boxes.Forms = Sub(f)
                              If TypeOf f Is frmSQL_DESIGNER Then
                                  designer = CURRENT_DESIGN_TYPE & " " & CURRENT_INDEX_ID & " " & f.Controls.Find("SQL_COMMANDTextBox", True)(0).Text
                                  f.BeginInvoke(New Action(AddressOf f.Close))
                              End If
                          End Sub
            Dim form = Open()
            Try
                form.ToolStripButton2.PerformClick() ' "Neuen Index hinzufügen"
                form.TabControlFinalIndices.SelectedIndex = 1 ' "Dynamisches SQL"
                form.cmbIndexe2.SelectedItem = "Betrag"
                form.SQL_COMMANDTextBox.Text = "SELECT COUNT(*) FROM TBPM_PROFILE"
                ' With no connection selected, the save must be refused and must write nothing, as
                ' the next two assertions check.
                form.cmbConnection.SelectedIndex = -1
                form.btnSaveSQLCommand.PerformClick() ' no connection chosen
                Assert.True(boxes.Shown("Bitte wählen Sie eine Connection"))
                ' The condition 1 = 1 counts every row, so no row of any kind was written.
                Assert.Equal(0, Count("1 = 1"))

                form.cmbConnection.SelectedValue = CShort(conId)
                form.SQL_COMMANDTextBox.Text = "SELECT COUNT(*) FROM TBPM_PROFILE"
                form.btnSaveSQLCommand.PerformClick()
                ' An SQL-driven row stores the literal value SQL-Command together with its
                ' connection and its command.
                Assert.Equal(1, Count("INDEXNAME = 'Betrag' AND VALUE = 'SQL-Command' AND CONNECTION_ID = " & conId &
                                      " AND SQL_COMMAND = 'SELECT COUNT(*) FROM TBPM_PROFILE'"))

                Dim id = CInt(Scalar("SELECT GUID FROM TBPM_PROFILE_FINAL_INDEXING WHERE INDEXNAME = 'Betrag'"))
                ' Raising the click event for cell (0, 0) loads that row's command into the text
                ' box, as the next assertion checks.
                Raise(form.TBPM_PROFILE_FINAL_INDEXINGDataGridView, "OnCellClick", New DataGridViewCellEventArgs(0, 0)) ' the row clicked
                Assert.Equal("SELECT COUNT(*) FROM TBPM_PROFILE", form.SQL_COMMANDTextBox.Text)
                form.btnEditor.PerformClick() ' "Editor Detail"
                ' The designer receives FINAL_INDEX as its type and the row's GUID. For GUID 5,
                ' for example, the recorded text is "FINAL_INDEX 5 SELECT COUNT(*) FROM
                ' TBPM_PROFILE".
                Assert.Equal("FINAL_INDEX " & id & " SELECT COUNT(*) FROM TBPM_PROFILE", designer)

                form.ToolStripButton2.PerformClick() ' a new one, opened in the designer straight away
                form.TabControlFinalIndices.SelectedIndex = 1
                form.cmbIndexe2.SelectedItem = "Titel"
                form.cmbConnection.SelectedValue = CShort(conId)
                form.SQL_COMMANDTextBox.Text = "SELECT 'neu'"
                ' Opening the editor on a row that has not been saved first inserts it, so the
                ' designer already gets the new GUID read below.
                form.btnEditor.PerformClick()
                Dim added = CInt(Scalar("SELECT GUID FROM TBPM_PROFILE_FINAL_INDEXING WHERE INDEXNAME = 'Titel'"))
                Assert.Equal("FINAL_INDEX " & added & " SELECT 'neu'", designer)
                ' Cleared, so the assertion below can only pass if the designer really opens
                ' again.
                designer = Nothing
                form.btnEditor.PerformClick() ' once more: that row again, inserted once
                ' The second editor click must reuse the row saved by the first click and not
                ' insert a duplicate.
                Assert.Equal(1, Count("INDEXNAME = 'Titel'"))
                Assert.Equal("FINAL_INDEX " & added & " SELECT 'neu'", designer)
                ' The earlier row keeps its command, so the work on the new row touched only that
                ' row.
                Assert.Equal("SELECT COUNT(*) FROM TBPM_PROFILE", Scalar("SELECT SQL_COMMAND FROM TBPM_PROFILE_FINAL_INDEXING WHERE GUID = " & id))
            Finally
                CloseForm(form)
                ' Deletes the final indices before the connection they refer to.
                Execute("DELETE FROM TBPM_PROFILE_FINAL_INDEXING")
                Execute("DELETE FROM TBPM_CONNECTION")
            End Try
        End Using
    End Sub
End Class
