' The admin console's global configuration, tab "Grundeinstellungen" (without the mail test), and its error log,
' tab "Log".
Public Class ConfigurationTests
    ''' <summary>
    ''' Shows the admin console and selects a main tab by index: 2 for the basic settings and 3 for
    ''' the log in these tests. DoEvents lets the pending messages of the tab switch run before the
    ''' test reads its controls.
    ''' </summary>
    Private Shared Function Open(tab As Integer) As frmProfileDesigner
        Dim form = ShowForm(Of frmProfileDesigner)()
        form.TabControl1.SelectedIndex = tab
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Types into a field, as a user does before he clicks the next one.</summary>
    Private Shared Sub Type(form As Form, box As Control, text As String)
        ' Focus moves first, so the control that loses it gets its Leave and Validating events, as
        ' when a user clicks from field to field. Setting Text alone would not move focus.
        form.ActiveControl = box
        box.Text = text
    End Sub

    <Fact>
    Public Sub The_basic_settings_are_saved_with_the_editor()
        ' Mail is switched off first, so the assertion below can check that the mail group starts
        ' disabled.
        Execute("UPDATE TBPM_KONFIGURATION SET EMAIL_ACTIVE = 0 WHERE GUID = 1")
        Using boxes As New MessageBoxes()
            Dim form = Open(2)
            Try
                ' The semicolon is also the value the Finally block restores.
                Assert.Equal(";", form.VEKTOR_DELIMITERTextBox.Text)
                Assert.False(form.grpbxEmail.Enabled)
                ' Focusing the checkbox before checking it makes the previous control lose focus,
                ' as a mouse click would.
                form.ActiveControl = form.EMAIL_ACTIVECheckBox
                form.EMAIL_ACTIVECheckBox.Checked = True ' the mail settings open up
                Assert.True(form.grpbxEmail.Enabled)
                Type(form, form.VEKTOR_DELIMITERTextBox, "|")
                Type(form, form.EMAIL_FROMTextBox, "pm@example.org")
                Type(form, form.EMAIL_SMTPTextBox, "127.0.0.1")
                Type(form, form.EMAIL_REMINDER_HEADERTextBox, "Guten Tag,")
                ' The value is read back rather than assumed, because the start value comes from
                ' the stored row (2 after the cleanup below).
                form.INTERVALL_CKECK_NO_OF_FILESNumericUpDown.UpButton() ' the reminder interval, changed with its arrow (takes no focus)
                Dim interval = CInt(form.INTERVALL_CKECK_NO_OF_FILESNumericUpDown.Value)
                ' Moving focus to the save button makes the last typed field lose focus, so its
                ' value reaches the data before the save runs.
                form.ActiveControl = form.btnSaveKonfig
                form.btnSaveKonfig.PerformClick() ' "Speichern Grundeinstellungen"
                Assert.Equal("Konfiguration wurde erfolgreich gespeichert", form.tstrpinfo.Text)
                ' A single query checks every saved column at once. A count of 1 means all the
                ' values reached the row.
                Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TBPM_KONFIGURATION WHERE GUID = 1 AND VEKTOR_DELIMITER = '|' AND EMAIL_ACTIVE = 1 " &
                                            "AND EMAIL_FROM = 'pm@example.org' AND EMAIL_SMTP = '127.0.0.1' AND EMAIL_REMINDER_HEADER = 'Guten Tag,' " &
                                            "AND INTERVALL_CKECK_NO_OF_FILES = " & interval)))
                ' Saving stamps the row with the current user name.
                Assert.Equal(Environment.UserName, Scalar("SELECT GEAENDERTWER FROM TBPM_KONFIGURATION WHERE GUID = 1"))
            Finally
                CloseForm(form)
                ' Resets every column the test may have changed, GEAENDERTWER included, whether or
                ' not the assertions passed.
                Execute("UPDATE TBPM_KONFIGURATION SET VEKTOR_DELIMITER = ';', EMAIL_ACTIVE = 0, EMAIL_FROM = NULL, EMAIL_SMTP = NULL, " &
                        "EMAIL_REMINDER_HEADER = NULL, GEAENDERTWER = NULL, INTERVALL_CKECK_NO_OF_FILES = 2 WHERE GUID = 1")
            End Try
        End Using
    End Sub

    ''' <summary>Clicks into a field on the X display, selects its text and types over it, as a user does.</summary>
    Private Shared Sub TypeAsUser(box As Control, text As String)
        ' Takes a point 10 pixels in from the left edge at half the height, converted to screen
        ' coordinates because the clicks go to the whole display.
        Dim at = box.PointToScreen(New Drawing.Point(10, box.Height \ 2))
        ' After the click, End followed by Shift+Home selects the whole line, so typing replaces
        ' the old value. The short sleeps give the program time to handle each step.
        XdoTool(String.Format("mousemove {0} {1} click 1 sleep 0.2 key End shift+Home sleep 0.2 type {2}", at.X, at.Y, text))
    End Sub

    <Fact>
    Public Sub An_interval_typed_after_an_earlier_save_is_saved()
        Using boxes As New MessageBoxes()
            Dim form = Open(2)
            Try
                ' Taken once before any typing and reused for both saves, since the form is not
                ' moved.
                Dim save = form.btnSaveKonfig.PointToScreen(New Drawing.Point(20, 10))
                TypeAsUser(form.INTERVALL_CKECK_NO_OF_FILESNumericUpDown, "4")
                ' Tab leaves the numeric field so the typed 4 is committed before the mouse clicks
                ' save.
                XdoTool("key Tab sleep 0.2 mousemove " & save.X & " " & save.Y & " click 1") ' "Speichern Grundeinstellungen"
                Assert.Equal(4, CInt(Scalar("SELECT INTERVALL_CKECK_NO_OF_FILES FROM TBPM_KONFIGURATION WHERE GUID = 1")))
                ' The second round follows an earlier save. Save is clicked straight after typing,
                ' with no Tab, so the typed 6 must be picked up when the click moves focus to the
                ' button.
                TypeAsUser(form.INTERVALL_CKECK_NO_OF_FILESNumericUpDown, "6")
                TypeAsUser(form.VEKTOR_DELIMITERTextBox, "#")
                XdoTool("mousemove " & save.X & " " & save.Y & " click 1")
                Assert.Equal("Konfiguration wurde erfolgreich gespeichert", form.tstrpinfo.Text)
                Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TBPM_KONFIGURATION WHERE GUID = 1 AND VEKTOR_DELIMITER = '#' AND INTERVALL_CKECK_NO_OF_FILES = 6")))
            Finally
                CloseForm(form)
                Execute("UPDATE TBPM_KONFIGURATION SET VEKTOR_DELIMITER = ';', GEAENDERTWER = NULL, INTERVALL_CKECK_NO_OF_FILES = 2 WHERE GUID = 1")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub The_error_log_is_listed_and_cleared()
        Execute("INSERT INTO TBPM_ERROR_LOG (PROFIL_ID, ERROR_MSG, ADDED_WHO) VALUES (1, 'Index Titel fehlt', 'TEST')")
        Execute("INSERT INTO TBPM_ERROR_LOG (PROFIL_ID, ERROR_MSG, ADDED_WHO) VALUES (1, 'Datei gesperrt', 'TEST')")
        Using boxes As New MessageBoxes()
            Dim form = Open(3)
            Try
                ' Counts rows other than the grid's new-row placeholder, so exactly the two
                ' inserted log entries are expected.
                Assert.Equal(2, form.TBPM_ERROR_LOGDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
                form.BindingNavigatorDeleteItem1.PerformClick() ' "Alle Logeinträge löschen"
                ' One click empties both the table and the grid.
                Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TBPM_ERROR_LOG")))
                Assert.Equal(0, form.TBPM_ERROR_LOGDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
            Finally
                CloseForm(form)
                ' Removes any entries left over if the test stopped early.
                Execute("DELETE FROM TBPM_ERROR_LOG")
            End Try
        End Using
    End Sub
End Class
