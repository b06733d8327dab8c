' The form designer (frmFormDesigner) of the profile's validation form: its controls, a control's SQL
' list and a table column (frmControl_Detail).
Imports System.Reflection

''' <summary>
''' Drives the profile form designer by raising its controls' protected event methods and by moving
''' the screen cursor, then reads the results back from TBPM_PROFILE_CONTROLS through SQL. Open sets
''' the profile globals before showing the form. Drop and Move place the cursor before they raise
''' events. Column reads one stored field of a control of profile 1 by its name. Every test runs
''' inside a MessageBoxes scope, and its Finally block closes the form and deletes the rows with a
''' GUID above 4. That keeps the four controls the profile starts with, which is why the panel
''' counts 4 controls before and after.
''' </summary>
Public Class FormDesignerTests
    Private Shared Function Open() As frmFormDesigner
        ' as the profile designer's "Form Designer" button does
        CURRENT_ProfilGUID = 1
        CURRENT_OBJECTTYPE = "Dokument"
        CURRENT_ProfilName = "Pruefung"
        Return ShowForm(Of frmFormDesigner)()
    End Function

    ''' <summary>Drops a toolbox item (its drag text) on the design panel at the given panel point.</summary>
    Private Shared Function Drop(form As frmFormDesigner, item As String, at As Drawing.Point) As Control
        ' Snapshot of the panel before the drop; the new control is found by set difference, and
        ' Single fails if the drop added none or more than one.
        Dim before = form.pnldesigner.Controls.Cast(Of Control)().ToList()
        ' The cursor is moved to the drop point and read back, so the event's screen coordinates
        ' are the ones the cursor really holds.
        Cursor.Position = form.pnldesigner.PointToScreen(at)
        Dim screen = Cursor.Position
        ' The data object carries the toolbox item's drag text, for example "txt", as plain text,
        ' and Copy is both the allowed and the chosen effect.
        Raise(form.pnldesigner, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.Text, item), 0, screen.X, screen.Y,
                                                                  DragDropEffects.Copy, DragDropEffects.Copy))
        ' The control the drop added to the panel.
        Return form.pnldesigner.Controls.Cast(Of Control)().Except(before).Single()
    End Function

    ''' <summary>Drags a control on the panel by the mouse to a panel point, grabbed at (5, 60) in it (Windows Forms
    ''' raises Click before MouseUp).</summary>
    Private Shared Sub Move(form As frmFormDesigner, c As Control, target As Drawing.Point)
        ' The grab point is (5, 60) inside the control, so the cursor starts at the control's Left
        ' + 5, Top + 60 in panel coordinates.
        Cursor.Position = form.pnldesigner.PointToScreen(New Drawing.Point(c.Left + 5, c.Top + 60))
        Raise(c, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 60, 0))
        ' Keeping the same grab offset at the target puts the control's top-left corner on the
        ' target. For example, target (260, 180) puts the cursor at panel (265, 240), and the test
        ' expects X_LOC 260 and Y_LOC 180.
        Cursor.Position = form.pnldesigner.PointToScreen(New Drawing.Point(target.X + 5, target.Y + 60))
        ' The event arguments stay at (5, 60) in every call, so the distance moved can only come
        ' from the cursor position set on the line above.
        Raise(c, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 5, 60, 0))
        ' Click comes between MouseMove and MouseUp, in the order the summary gives.
        Raise(c, "OnClick", EventArgs.Empty)
        Raise(c, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 60, 0))
    End Sub

    ''' <summary>
    ''' Returns the raw Object from the first column of the result, so callers convert it with CInt
    ''' or CBool; the lookup is limited to profile 1 and the given control name.
    ''' </summary>
    Private Shared Function Column(name As String, field As String) As Object
        Return Scalar("SELECT " & field & " FROM TBPM_PROFILE_CONTROLS WHERE PROFIL_ID = 1 AND NAME = '" & name & "'")
    End Function

    <Fact>
    Public Sub A_text_box_is_added_edited_moved_resized_and_deleted()
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                ' The caption holds the profile name that Open set.
                Assert.Equal("FormDesigner für Profil: Pruefung", form.lblDesign.Text)
                ' The four controls of profile 1 are already on the panel; the same count is
                ' checked again after the delete.
                Assert.Equal(4, form.pnldesigner.Controls.Count)
                ' The index list holds the index names of the object type, and "Betrag" is the one
                ' assigned below.
                Assert.Contains("Betrag", form.cmbIndex.Items.Cast(Of String)())

                Dim txt = Drop(form, "txt", New Drawing.Point(200, 150))
                Dim name = txt.Name
                ' A dropped control gets a row at once, with the type code TXT and the drop
                ' point's X.
                Assert.Equal("TXT", Column(name, "CTRL_TYPE"))
                Assert.Equal(200, CInt(Column(name, "X_LOC")))

                ' Clicking a control on the panel loads its properties into the fields on the
                ' right, and the name field shows it.
                Raise(txt, "OnClick", EventArgs.Empty) ' select it
                Assert.Equal(name, form.NAMETextBox.Text)
                ' Focus moves into the list before the choice and out of it afterwards, as a
                ' user's would, so the validation that runs on leaving the list fires.
                form.ActiveControl = form.cmbIndex
                form.cmbIndex.SelectedItem = "Betrag"
                form.ActiveControl = form.btnsave ' leaving the list takes its value into the row
                form.btnsave.PerformClick() ' "Änderungen Speichern"
                ' The index name reaches the row only after the save button is pressed.
                Assert.Equal("Betrag", Column(name, "INDEX_NAME"))
                form.ActiveControl = form.cmbIndex
                form.cmbIndex.SelectedItem = "DD PM-ONLY FOR DISPLAY" ' saved at once, with "Read Only" ticked by the program
                Assert.True(form.READ_ONLYCheckBox.Checked)
                Assert.True(CBool(Column(name, "READ_ONLY")))
                Assert.False(CBool(Column(name, "LOAD_IDX_VALUE"))) ' a display-only field loads no value

                ' Moves the control by (60, 30) from its drop point (200, 150).
                Move(form, txt, New Drawing.Point(260, 180))
                Assert.Equal(260, CInt(Column(name, "X_LOC")))
                Assert.Equal(180, CInt(Column(name, "Y_LOC")))

                ' The size buttons are on the Format tab, so it is selected before they are
                ' pressed.
                form.TabControlEigenschaften.SelectedTab = form.TabPage2 ' "Format"
                form.btnwidth_plus.PerformClick()
                ' One press of the width button stores 205. For the grid in a later test, one
                ' press of the height button turns 150 into 155, a step of 5.
                Assert.Equal(205, CInt(Column(name, "WIDTH")))

                ' The MessageBoxes scope answers the delete question.
                form.btndelete.PerformClick() ' confirmed
                Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TBPM_PROFILE_CONTROLS WHERE NAME = '" & name & "'")))
                Assert.Equal(4, form.pnldesigner.Controls.Count)
                ' No message starting with "Save Control:" came up anywhere in the sequence.
                Assert.False(boxes.Shown("Save Control:"))
            Finally
                CloseForm(form)
                ' The form is closed before the cleanup; GUID > 4 removes only rows added by tests
                ' and keeps the four controls the profile starts with.
                Execute("DELETE FROM TBPM_PROFILE_CONTROLS WHERE GUID > 4")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub A_toolbox_item_dragged_with_the_mouse_is_added_where_it_is_released()
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                ' The press point lies inside the toolbox's Textbox button; both points are
                ' converted to screen coordinates because the external tool works in screen
                ' pixels.
                Dim from = form.btntextbox.PointToScreen(New Drawing.Point(20, 10))
                Dim target = form.pnldesigner.PointToScreen(New Drawing.Point(420, 100))
                ' a real drag on the X display: press on the toolbox's "Textbox", move to the panel, release (then
                ' Escape ends a drag that is still running)
                XdoTool(String.Format(
                    "mousemove {0} {1} mousedown 1 sleep 0.3 mousemove {2} {1} sleep 0.2 mousemove {3} {4} sleep 0.3 mousemove {5} {6} sleep 0.3 mouseup 1 sleep 0.5 key Escape",
                    from.X, from.Y, from.X - 20, (from.X + target.X) \ 2, (from.Y + target.Y) \ 2, target.X, target.Y))
                ' Expects a single added row; if there were several, Scalar would return only the
                ' first.
                Dim added = CStr(Scalar("SELECT NAME FROM TBPM_PROFILE_CONTROLS WHERE GUID > 4"))
                Assert.StartsWith("txt", added)
                ' The release point (420, 100) in panel coordinates becomes the stored location.
                Assert.Equal(420, CInt(Column(added, "X_LOC")))
                Assert.Equal(100, CInt(Column(added, "Y_LOC")))
            Finally
                ' Here the rows are deleted before the form closes.
                Execute("DELETE FROM TBPM_PROFILE_CONTROLS WHERE GUID > 4")
                CloseForm(form)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub A_grid_moved_by_the_mouse_stays_selected_keeps_its_place_and_grows()
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                ' A grid ("dgv") is dropped and then moved by (20, 40) with the same grab-and-drag
                ' sequence.
                Dim dgv = Drop(form, "dgv", New Drawing.Point(300, 100)) ' "Mehrfach-/Vektorfeld"
                Move(form, dgv, New Drawing.Point(320, 140))
                ' Moving the grid must not bring up the control's load error message.
                Assert.False(boxes.Shown("Fehler bei Laden des Controls"))
                ' After the move, the grid is still the selected control in the property fields.
                Assert.Equal(dgv.Name, form.NAMETextBox.Text)
                Assert.Equal(320, CInt(Column(dgv.Name, "X_LOC")))
                Assert.Equal(140, CInt(Column(dgv.Name, "Y_LOC")))
                ' A grid is stored at 130 × 150; one press of the height button then gives 155.
                Assert.Equal(130, CInt(Column(dgv.Name, "WIDTH"))) ' stored as it is made: 130 wide, 150 high
                form.TabControlEigenschaften.SelectedTab = form.TabPage2 ' "Format"
                form.btnheight_plus.PerformClick()
                Assert.Equal(155, CInt(Column(dgv.Name, "HEIGHT")))
            Finally
                Execute("DELETE FROM TBPM_PROFILE_CONTROLS WHERE GUID > 4")
                CloseForm(form)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub A_press_on_the_window_s_free_area_selects_nothing()
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                Dim shown = form.NAMETextBox.Text
                ' A left press at (5, 5) on the form itself, outside any control.
                Raise(form, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                Assert.True(form.Visible)
                ' The shown selection does not change, and the form stays open.
                Assert.Equal(shown, form.NAMETextBox.Text)
            Finally
                CloseForm(form)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Closing_waits_until_every_control_has_an_index()
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                ' A checkbox is dropped without an index, which makes the designer refuse to
                ' close.
                Dim chk = Drop(form, "chk", New Drawing.Point(200, 200))
                form.Close()
                ' Lets the close request and its message run before the checks.
                Application.DoEvents()
                ' The message names the control that still lacks its index.
                Assert.True(boxes.Shown("Für das Control '" & chk.Name & "' wurde noch keine Indexdefintion hinterlegt!"))
                Assert.True(form.Visible)
            Finally
                Execute("DELETE FROM TBPM_PROFILE_CONTROLS WHERE GUID > 4")
                CloseForm(form)
            End Try
            ' Once the Finally block has deleted the row without an index, CloseForm succeeds.
            Assert.True(form.IsDisposed OrElse Not form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub The_SQL_list_of_a_control_is_composed_in_the_SQL_designer()
        ' Adds a connection row so the designer's connection list has an entry to choose; its GUID
        ' is read back by its name.
        Execute("INSERT INTO TBPM_CONNECTION (BEZEICHNUNG, SQL_PROVIDER, SERVER, DATENBANK, USERNAME, PASSWORD, AKTIV, ERSTELLTWER) " &
                "VALUES ('Stand-in', 'MS-SQL', '127.0.0.1', 'CALDATOR', 'sa', 'caldator', 1, 'TEST')")
        Dim con = CInt(Scalar("SELECT GUID FROM TBPM_CONNECTION WHERE BEZEICHNUNG = 'Stand-in'"))
        Dim saved As String = Nothing
        Using boxes As New MessageBoxes()
            ' The callback sees every form that comes up; the Tag marks the first SQL designer, so
            ' the script below runs only once.
            boxes.Forms = Sub(f)
                              If TypeOf f Is frmSQL_DESIGNER AndAlso f.Tag Is Nothing Then
                                  f.Tag = "seen"
                                  ' BeginInvoke queues the script on the designer's message loop,
                                  ' so it runs after the designer is shown while the call to the
                                  ' editor button is still waiting for it.
                                  f.BeginInvoke(New Action(
                                      Sub()
                                          Dim designer = DirectCast(f, frmSQL_DESIGNER)
                                          ' The caret goes to the end of the command, so the
                                          ' placeholder is appended after "NAME = ".
                                          designer.SQL_COMMANDTextBox.SelectionStart = designer.SQL_COMMANDTextBox.Text.Length
                                          designer.cmbControls.Text = "txt1"
                                          designer.btnAddControl.PerformClick() ' the control as placeholder
                                          designer.btnSaveSQLCommand.PerformClick()
                                          ' Keeps the text of the save label for the check after
                                          ' the designer closes.
                                          saved = designer.lblSaveFinalIndex.Text
                                          designer.Close()
                                      End Sub))
                              End If
                          End Sub
            Dim form = Open()
            Try
                ' cmb1 is one of the four controls the profile starts with; the click selects it.
                Raise(form.pnldesigner.Controls("cmb1"), "OnClick", EventArgs.Empty)
                form.TabControlEigenschaften.SelectedTab = form.TabPage3 ' "SQL-Liste"
                form.ActiveControl = form.cmbConnection
                ' Chooses the inserted connection by its GUID, passed as Short.
                form.cmbConnection.SelectedValue = CShort(con)
                form.ActiveControl = form.SQL_CommandTextBox
                form.SQL_CommandTextBox.Text = "SELECT NAME FROM TBPM_PROFILE_CONTROLS WHERE NAME = "
                form.ActiveControl = form.btnEditor
                ' The SQL designer runs the whole queued script before this call returns.
                form.btnEditor.PerformClick() ' "Editor Detail": saves, then opens the SQL designer
                Assert.StartsWith("SQL für Indexdisplay wurde erfolgreich gespeichert!", saved)
                ' The control was inserted as the placeholder [%txt1], and the saved command
                ' reached the control's row and the form's text box.
                Assert.Equal("SELECT NAME FROM TBPM_PROFILE_CONTROLS WHERE NAME = [%txt1]", Column("cmb1", "SQL_UEBERPRUEFUNG"))
                Assert.Equal(con, CInt(Column("cmb1", "CONNECTION_ID")))
                Assert.Equal("SELECT NAME FROM TBPM_PROFILE_CONTROLS WHERE NAME = [%txt1]", form.SQL_CommandTextBox.Text)
            Finally
                CloseForm(form)
                ' Resets cmb1's SQL fields and removes the inserted connection.
                Execute("UPDATE TBPM_PROFILE_CONTROLS SET CONNECTION_ID = NULL, SQL_UEBERPRUEFUNG = NULL WHERE NAME = 'cmb1'")
                Execute("DELETE FROM TBPM_CONNECTION WHERE BEZEICHNUNG = 'Stand-in'")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub A_table_column_is_configured_from_its_header()
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                ' A table ("tb") is dropped; the panel control is a DataGridView.
                Dim table = DirectCast(Drop(form, "tb", New Drawing.Point(200, 250)), DataGridView) ' "Tabelle"
                ' A click on the header (row -1) of the column with index 1 opens that column's
                ' detail window.
                Raise(table, "OnColumnHeaderMouseClick", New DataGridViewCellMouseEventArgs(1, -1, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)))
                Dim detail = Application.OpenForms.OfType(Of frmControl_Detail)().Single()
                ' The caption shows the column name "column2", while the header text is "Column2".
                Assert.Equal("Konfiguration von Spalte: column2", detail.Text)
                Assert.Equal("Column2", detail.SPALTEN_HEADERTextBox.Text)

                ' Each field is focused before it is set and left afterwards, so its validation
                ' takes the value before the save.
                detail.ActiveControl = detail.SPALTEN_HEADERTextBox
                detail.SPALTEN_HEADERTextBox.Text = "Betrag"
                detail.ActiveControl = detail.SPALTENBREITETextBox
                detail.SPALTENBREITETextBox.Text = "120"
                detail.ActiveControl = detail.btnSave
                detail.btnSave.PerformClick() ' "Speichern"
                Dim id = CInt(Column(table.Name, "GUID"))
                ' Column settings go into TBPM_CONTROL_TABLE, keyed by the control's GUID and the
                ' column name.
                Assert.Equal("Betrag", Scalar("SELECT SPALTEN_HEADER FROM TBPM_CONTROL_TABLE WHERE CONTROL_ID = " & id & " AND SPALTENNAME = 'column2'"))
                Assert.Equal(120, CInt(Scalar("SELECT SPALTENBREITE FROM TBPM_CONTROL_TABLE WHERE CONTROL_ID = " & id & " AND SPALTENNAME = 'column2'")))

                ' Gives the new table an index, because without one the designer refuses to close.
                Execute("UPDATE TBPM_PROFILE_CONTROLS SET INDEX_NAME = 'Belegdatum' WHERE GUID > 4")
                CloseForm(form) ' the column's window closes with the designer
                Assert.Empty(Application.OpenForms.OfType(Of frmControl_Detail)())
            Finally
                CloseForm(form)
                ' Closes any detail window left open when an assertion failed before the designer
                ' closed.
                For Each detail In Application.OpenForms.OfType(Of frmControl_Detail)().ToList()
                    CloseForm(detail)
                Next
                ' The column rows are deleted before the controls they belong to.
                Execute("DELETE FROM TBPM_CONTROL_TABLE WHERE CONTROL_ID > 4")
                Execute("DELETE FROM TBPM_PROFILE_CONTROLS WHERE GUID > 4")
            End Try
        End Using
    End Sub
End Class
