' SQL-Admin (frmSQL_Admin): ad-hoc SQL on the program's database.
Public Class SqlAdminTests
    ''' <summary>
    ''' Shown modeless, so the clicks and asserts below run on this thread while the form is open.
    ''' </summary>
    Private Shared Function Open() As frmSQL_Admin
        Return ShowForm(Of frmSQL_Admin)() ' the admin console opens it with ShowDialog
    End Function

    <Fact>
    Public Sub A_query_shows_its_rows_on_the_result_tab()
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                Assert.Contains("Password=XXXXX", form.TextBox1.Text) ' the connection is shown without its password
                form.txtSQL.Text = "SELECT NAME, CTRL_TYPE FROM TBPM_PROFILE_CONTROLS WHERE PROFIL_ID = 1 ORDER BY GUID"
                form.btnrunSQL.PerformClick()
                ' Lets the switch to the result tab and the grid's binding finish before they are
                ' read.
                Application.DoEvents()
                Assert.Equal(1, form.XtraTabControl1.SelectedTabPageIndex)
                Dim grid = form.GridControl1.Controls.OfType(Of DataGridView)().Single()
                ' Profile 1's four controls in GUID order: the first is 'lbl1' and the last is a
                ' 'CMB'.
                Assert.Equal(4, grid.Rows.Count)
                Assert.Equal("lbl1", grid.Rows(0).Cells("NAME").Value)
                Assert.Equal("CMB", grid.Rows(3).Cells("CTRL_TYPE").Value)
            Finally
                CloseForm(form)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub A_confirmed_statement_is_run_and_a_failing_one_reported()
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                form.txtSQL.Text = "UPDATE TBPM_PROFILE SET DESCRIPTION = 'per SQL-Admin' WHERE GUID = 1"
                ' MessageBoxes answers Yes, which confirms running the statement.
                form.btnrunSQL.PerformClick()
                Assert.True(boxes.Shown("Der SQL-Befehl wurde erfolgreich ausgeführt!"))
                Assert.Equal("per SQL-Admin", Scalar("SELECT DESCRIPTION FROM TBPM_PROFILE WHERE GUID = 1"))

                form.txtSQL.Text = "UPDATE TBPM_NO_SUCH_TABLE SET X = 1"
                form.btnrunSQL.PerformClick()
                ' The failing statement is reported in a message box and does not end the test
                ' with an exception.
                Assert.True(boxes.Shown("Fehler bei Datenbank-Connect:"))
            Finally
                CloseForm(form)
                ' Restores the seed description that the profile tests check for profile 1.
                Execute("UPDATE TBPM_PROFILE SET DESCRIPTION = 'Testprofil' WHERE GUID = 1")
            End Try
        End Using
    End Sub
End Class
