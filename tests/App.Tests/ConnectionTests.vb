' The connections to outside databases (frmConnection, TBPM_CONNECTION), with the Oracle stand-in.
Imports System.IO

Public Class ConnectionTests
    Private Shared Function Open() As frmConnection
        ' A modal ShowDialog would block the test until the form closed, so the form is opened
        ' with ShowForm, which lets the test carry on while it is shown.
        Return ShowForm(Of frmConnection)() ' the admin console opens it with ShowDialog
    End Function

    <Fact>
    Public Sub A_tested_SQL_Server_connection_is_added_edited_and_deleted()
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                ' Add mode reveals the input group that the fields below belong to.
                form.ToolStripButton1.PerformClick() ' "Verbindung hinzufügen"
                Assert.True(form.grpbx_ConnAdd.Visible)
                form.cmbDbArt.SelectedItem = "MS-SQL"
                form.txtBezeichnung.Text = "Stand-in"
                form.txtDatasource1.Text = "127.0.0.1," & If(Environment.GetEnvironmentVariable("SQL_PORT"), "1433")
                form.txtDatasource2.Text = "CALDATOR"
                form.txtUserId.Text = "sa"
                form.txtPassword.Text = "caldator"
                ' The connection is checked before it is added. Success shows up as a message box,
                ' which the watcher records.
                form.btnCheck_Con.PerformClick()
                Assert.True(boxes.Shown("Die Verbindung wurde erfolgreich aufgebaut!"))

                form.btnadd.PerformClick()
                Assert.Equal("MS-SQL", Scalar("SELECT SQL_PROVIDER FROM TBPM_CONNECTION WHERE BEZEICHNUNG = 'Stand-in'"))
                ' Find returns the list index of the new entry. Moving Position there makes it the
                ' grid's current row once DoEvents has let the grid follow.
                form.TBPM_CONNECTIONBindingSource.Position = form.TBPM_CONNECTIONBindingSource.Find("BEZEICHNUNG", "Stand-in")
                Application.DoEvents()
                form.TBPM_CONNECTIONDataGridView.CurrentRow.Cells(1).Value = "Stand-in SQL" ' "Bezeichnung" edited in the grid
                form.TBPM_CONNECTIONBindingNavigatorSaveItem.PerformClick() ' "Daten speichern"
                Assert.True(boxes.Shown("Änderungen wurden erfolgreich gespeichert!"))
                ' The lookup uses the edited name, so it proves the grid edit was written as well
                ' as the changer stamp.
                Assert.Equal(Environment.UserName, Scalar("SELECT GEANDERTWER FROM TBPM_CONNECTION WHERE BEZEICHNUNG = 'Stand-in SQL'"))
                form.ToolStripButton2.PerformClick() ' "Lösche Verbindung", confirmed
                ' LIKE covers both the first name and the edited one.
                Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TBPM_CONNECTION WHERE BEZEICHNUNG LIKE 'Stand-in%'")))
            Finally
                CloseForm(form)
                ' Removes both names even if the test stopped before its own delete.
                Execute("DELETE FROM TBPM_CONNECTION WHERE BEZEICHNUNG LIKE 'Stand-in%'")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub An_Oracle_connection_is_tested_on_the_database_file_its_data_source_names()
        Dim file = Path.GetTempFileName() ' an empty file is an empty SQLite database
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                form.ToolStripButton1.PerformClick()
                form.cmbDbArt.SelectedItem = "ORACLE"
                Assert.True(boxes.Shown("Auswahllisten aktuell nur mit MS-SQl"))
                ' Checking and then unchecking makes the change handler run for the unchecked
                ' state, which setting False alone would not do if the box already starts
                ' unchecked.
                form.chkOR_ohne_TNS.Checked = True
                form.chkOR_ohne_TNS.Checked = False ' with tnsnames the second field is hidden and the first names the data source
                form.txtDatasource1.Text = file
                form.txtUserId.Text = "scott"
                form.txtPassword.Text = "tiger"
                form.btnCheck_Con.PerformClick()
                Assert.True(boxes.Shown("Die Verbindung wurde erfolgreich aufgebaut!"))

                ' A path that does not exist makes the connection check fail.
                form.txtDatasource1.Text = file & ".missing"
                form.btnCheck_Con.PerformClick()
                Assert.True(boxes.Shown("Fehler bei Verbindungsaufbau Oracle:"))
                Assert.False(boxes.Shown("tiger")) ' the message shows the connection without its password
            Finally
                CloseForm(form)
                ' Removes the temporary file whatever the outcome.
                IO.File.Delete(file)
            End Try
        End Using
    End Sub
End Class
