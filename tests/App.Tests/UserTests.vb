' The admin console's tab "Profilzuordnung und Userverwaltung": users assigned to profiles, users managed
' and users added from a directory group through the directory stand-in's demo data, directory.xml.
Public Class UserTests
    Private Shared Function Open() As frmProfileDesigner
        Dim form = ShowForm(Of frmProfileDesigner)()
        form.TabControl1.SelectedIndex = 1
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Counts only data rows; the empty placeholder row a grid shows for adding is left out, so a
    ''' grid with one record gives 1.
    ''' </summary>
    Private Shared Function Rows(grid As DataGridView) As Integer
        Return grid.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow)
    End Function

    ''' <summary>
    ''' Index of the first row whose cell in the given column equals the value; the tests search
    ''' column 3 for a username. First throws when no row matches, which fails the test at that
    ''' point.
    ''' </summary>
    Private Shared Function RowOf(grid As DataGridView, column As Integer, value As String) As Integer
        Return grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(column).Value) = value).Index
    End Function

    <Fact>
    Public Sub A_user_dropped_on_the_assignment_grid_is_assigned_to_the_profile_and_deleted_again()
        ' The user is written straight to the table, not through the form, so only the drag and
        ' drop is under test.
        Execute("INSERT INTO TBPM_USER (PRENAME, NAME, USERNAME, ADDED_WHO) VALUES ('Lena', 'Weber', 'lweber', 'TEST')")
        Dim userId = CInt(Scalar("SELECT GUID FROM TBPM_USER WHERE USERNAME = 'lweber'"))
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                ' Choosing the profile fills the assignment grid, which already holds one
                ' assignment before the drop.
                Raise(form.TBPM_PROFILE_ZuordnungDataGridView, "OnSelectionChanged", EventArgs.Empty) ' profile chosen
                Assert.Equal(1, Rows(form.TBPROFILE_USERDataGridView))
                ' the user's row dragged (its first cell as text) and dropped on the assignment grid
                Dim drag As New DataObject(DataFormats.Text, form.TBPM_USERDataGridView(0, RowOf(form.TBPM_USERDataGridView, 3, "lweber")).Value.ToString())
                ' The drop receives the dragged row's first cell as text, as a drag from the user
                ' grid would send it; the new row must land under profile 1.
                Raise(form.TBPROFILE_USERDataGridView, "OnDragDrop", New DragEventArgs(drag, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TBPROFILE_USER WHERE PROFIL_ID = 1 AND USER_ID = " & userId)))
                Assert.Equal(2, Rows(form.TBPROFILE_USERDataGridView))

                ' The current cell decides which assignment the delete button removes, so it is
                ' put on lweber's row.
                form.TBPROFILE_USERDataGridView.CurrentCell = form.TBPROFILE_USERDataGridView(0, RowOf(form.TBPROFILE_USERDataGridView, 3, "lweber"))
                form.BindingNavigatorDeleteItem.PerformClick() ' "Löschen"
                Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TBPROFILE_USER WHERE USER_ID = " & userId)))
                ' Only the one assignment present before the test is left.
                Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TBPROFILE_USER")))
            Finally
                CloseForm(form)
                ' Cleanup runs even after a failed assertion: assignments first, then the user.
                Execute("DELETE FROM TBPROFILE_USER WHERE USER_ID = " & userId)
                Execute("DELETE FROM TBPM_USER WHERE GUID = " & userId)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub A_user_is_added_edited_saved_and_deleted_with_his_assignments()
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                ' Switches to the edit view, where the new, save and refresh buttons and the text
                ' boxes act on the user record.
                form.tsbtnworkUser.PerformClick() ' "User-Daten bearbeiten"
                form.ToolStripButton5.PerformClick() ' "Neu hinzufügen"
                form.PRENAMETextBox.Text = "Jonas"
                form.NAMETextBox1.Text = "Krause"
                form.USERNAMETextBox.Text = "jkrause"
                form.EMAILTextBox.Text = "jonas@example.org"
                form.ToolStripButton11.PerformClick() ' "Speichern"
                Dim userId = CInt(Scalar("SELECT GUID FROM TBPM_USER WHERE USERNAME = 'jkrause' AND PRENAME = 'Jonas' AND NAME = 'Krause'"))
                ' The new row gets a GUID above 1, the range the cleanup in Finally uses for
                ' profile assignments.
                Assert.True(userId > 1)

                form.ToolStripButton12.PerformClick() ' "Refresh"
                ' Uses the grid's row index as the binding position, so the edit fields show
                ' jkrause's record.
                form.TBPM_USERBindingSource.Position = RowOf(form.TBPM_USERDataGridView, 3, "jkrause")
                form.EMAILTextBox.Text = "j.krause@example.org"
                form.ADMINCheckBox.Checked = True
                form.ToolStripButton11.PerformClick()
                Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TBPM_USER WHERE GUID = " & userId &
                                            " AND EMAIL = 'j.krause@example.org' AND ADMIN = 1")))
                ' Saving an edit records the Windows user as the one who changed the row.
                Assert.Equal(Environment.UserName, Scalar("SELECT CHANGED_WHO FROM TBPM_USER WHERE GUID = " & userId))

                ' An assignment is added behind the form so that deleting the user must remove it
                ' too.
                Execute("INSERT INTO TBPROFILE_USER (PROFIL_ID, USER_ID, ADDED_WHO) VALUES (1, " & userId & ", 'TEST')")
                form.tsbtnworkUser.PerformClick() ' back to the overview
                form.TBPM_USERDataGridView.CurrentCell = form.TBPM_USERDataGridView(0, RowOf(form.TBPM_USERDataGridView, 3, "jkrause"))
                ' The confirmation box is answered Yes by MessageBoxes, whose default answer is
                ' Yes.
                form.ToolStripButton6.PerformClick() ' "Löschen", confirmed
                Assert.True(boxes.Shown("Sind Sie sicher dass Sie diesen User löschen wollen?"))
                Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TBPM_USER WHERE GUID = " & userId)))
                Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TBPROFILE_USER WHERE USER_ID = " & userId)))
                Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TBPM_USER")))
            Finally
                CloseForm(form)
                Execute("DELETE FROM TBPROFILE_USER WHERE PROFIL_ID = 1 AND USER_ID > 1")
                Execute("DELETE FROM TBPM_USER WHERE USERNAME = 'jkrause'")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Users_of_a_directory_group_and_its_nested_group_are_added_once()
        ' Filled from inside the dialog and read after the click returns.
        Dim groups As String() = Nothing, users As String() = Nothing
        Using boxes As New MessageBoxes()
            ' The watcher calls this about every 200 ms on its own thread, so the dialog is
            ' handled through BeginInvoke on its window's thread.
            boxes.Forms = Sub(f)
                              ' Acts only once the dialog is visible; the tag keeps later polls
                              ' from doing it a second time.
                              If TypeOf f Is frmUserKonfig_AddUsers AndAlso f.Visible AndAlso f.Tag Is Nothing Then
                                  f.Tag = "seen"
                                  f.BeginInvoke(New Action(
                                      Sub()
                                          Dim dialog = DirectCast(f, frmUserKonfig_AddUsers)
                                          groups = dialog.lbGroups.Items.Cast(Of String)().ToArray()
                                          ' Choosing this group lists its users together with
                                          ' those of its nested group.
                                          dialog.lbGroups.SelectedItem = "Verwaltung"
                                          users = dialog.clbUsers.Items.Cast(Of Object)().Select(Function(u) u.ToString()).ToArray()
                                          dialog.tbSelectEverything.PerformClick()
                                          dialog.btnAddUsers.PerformClick() ' "Hinzufügen"
                                          ' The second add finds all three known, which gives the
                                          ' "no new user" message.
                                          dialog.btnAddUsers.PerformClick() ' again: all of them are known now
                                      End Sub))
                              ElseIf TypeOf f Is frmUserKonfig_AddUsers Then
                                  ' A later poll finds the tag set and closes the dialog; waiting
                                  ' until it is visible keeps that close from being lost during
                                  ' its Load.
                                  f.BeginInvoke(New Action(AddressOf f.Close)) ' done (a close during its Load is lost)
                              End If
                          End Sub
            Dim form = Open()
            Try
                Dim add = form.TBPM_USERBindingNavigator.Items("ToolStripButton4") ' "AD-User hinzufügen"
                add.PerformClick()
                ' The asserts expect the dialog to have run and closed by the time PerformClick
                ' returns.
                Assert.Equal({"Buchhaltung", "Verwaltung"}, groups)
                Assert.Equal({"Anna Beck", "Jonas Krause", "Maire O'Connor"}, users)
                Assert.True(boxes.Shown("3 neue Benutzer hinzugefügt"))
                Assert.True(boxes.Shown("Es wurde kein neuer Benutzer hinzugefügt"))
                ' The doubled quote is SQL's escape for the apostrophe in the surname.
                Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TBPM_USER WHERE USERNAME = 'moconnor' AND PRENAME = 'Maire' AND NAME = 'O''Connor' AND EMAIL = 'maire.oconnor@example.org'")))
                ' Three added users plus the one already present.
                Assert.Equal(4, Rows(form.TBPM_USERDataGridView)) ' the list is read again
            Finally
                CloseForm(form)
                Execute("DELETE FROM TBPM_USER WHERE USERNAME IN ('abeck', 'jkrause', 'moconnor')")
            End Try
        End Using
    End Sub
End Class
