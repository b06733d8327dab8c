' Lets a user lay out and edit a profile's input controls on the designer panel, and saves each
' change to the TBPM_PROFILE_CONTROLS table. Per-type MouseDown handlers put a control into
' CURRENT_CONTROL, keep the grab offset in begin_location and set m_Moving. The MouseMove handlers
' then move that control in pnldesigner coordinates while m_Moving is set, and MouseUp writes the
' final position into the bound location text boxes and calls Save_Control. Property edits, the
' size buttons and the index combo also go through Save_Control, which updates the table adapter
' only when the dataset reports changes. Toolbox buttons start drag-and-drop with a short type
' string, and the delete and SQL-editor actions use the selected control's database ID.
Namespace CALDATOR
Partial Public Class frmFormDesigner
    Inherits System.Windows.Forms.Form

#Region "Methods"


    ''' <summary>
    ''' Asks for confirmation, looks up the control's GUID by the current profile GUID and control
    ''' name, and deletes its rows before reloading the designer through Controls_laden. A GUID of
    ''' zero or less means no matching row was found, so nothing is deleted or reloaded.
    ''' </summary>
    Public Sub delete_Control(ByVal _ctrlname As String)
        Try
            Dim msgresult As MsgBoxResult = MsgBox("Wollen Sie das Control: " & _ctrlname & " wirklich löschen?", MsgBoxStyle.YesNo, "Bestätigung:")
            If msgresult = MsgBoxResult.Yes Then
                Dim _CURRENT_CONTROL_ID As Integer = Me.TBPM_PROFILE_CONTROLSTableAdapter.cmdGetGUID(CURRENT_ProfilGUID, _ctrlname)
                If _CURRENT_CONTROL_ID > 0 Then
                    ' The TBPM_CONTROL_TABLE row is deleted before the profile control row that
                    ' shares the same ID.
                    Me.TBPM_CONTROL_TABLETableAdapter.Delete(_CURRENT_CONTROL_ID)
                    Me.TBPM_PROFILE_CONTROLSTableAdapter.Delete(_CURRENT_CONTROL_ID)
                    Controls_laden()
                End If
            End If
        Catch ex As Exception
            ' Any failure in the lookup or the deletes is only shown to the user, so a delete that
            ' stops partway leaves whatever rows were already removed.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "delete_Control:")
        End Try
    End Sub
#End Region
#Region "Form-Level Declarations"
    ''' <summary>
    ''' Turns the screen cursor position into pnldesigner client coordinates, the space in which the
    ''' drag handlers set CURRENT_CONTROL.Location.
    ''' </summary>
    Public Function GetCursorPosition() As Point
        Return Me.pnldesigner.PointToClient(Cursor.Position)
    End Function
    ''' <summary>
    ''' Clears the selection and empties the profile-control binding source before a new control is
    ''' picked. Any exception here is swallowed.
    ''' </summary>
    Public Sub Clear_control_Details()
        Try
            CURRENT_CONTROL = Nothing
            Me.TBPM_PROFILE_CONTROLSBindingSource.Clear()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Each typed MouseDown handler follows the same pattern for a left click: it clears the old
    ''' details, selects the sender, and records e.Location, which is the click point inside the
    ''' control, as the grab offset for the move handlers.
    ''' </summary>
    Private Sub MovableLabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Clear_control_Details()
            Dim label As Windows.Forms.Label = CType(sender, System.Windows.Forms.Label)
            CURRENT_CONTROL = CType(sender, Control)
            begin_location = e.Location
            label.BringToFront()
            ' m_Moving stays set until MouseUp or an exception in a move handler clears it. While
            ' it is set, every MouseMove keeps repositioning CURRENT_CONTROL.
            m_Moving = True
        End If
    End Sub
    Private Sub MovableText_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Clear_control_Details()
            Dim textbox As Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
            CURRENT_CONTROL = CType(sender, Control)
            begin_location = e.Location
            textbox.BringToFront()
            m_Moving = True
        End If
    End Sub
    Private Sub MovableChk_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Clear_control_Details()
            Dim textbox As Windows.Forms.CheckBox = CType(sender, System.Windows.Forms.CheckBox)
            CURRENT_CONTROL = CType(sender, Control)
            begin_location = e.Location
            textbox.BringToFront()
            m_Moving = True
        End If
    End Sub
    Private Sub Movablecmb_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Clear_control_Details()
            Dim _cmb As Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
            CURRENT_CONTROL = CType(sender, Control)
            begin_location = e.Location
            _cmb.BringToFront()
            m_Moving = True
        End If
    End Sub
    Private Sub Movabledtp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Clear_control_Details()
            Dim _cmb As Windows.Forms.DateTimePicker = CType(sender, System.Windows.Forms.DateTimePicker)
            CURRENT_CONTROL = CType(sender, Control)
            begin_location = e.Location
            _cmb.BringToFront()
            m_Moving = True
            ' Unlike the label, text, checkbox and combo handlers, the date picker loads control
            ' details with Load_Control(0) right away.
            Load_Control(0)
        End If
    End Sub
    Private Sub MovableDGV_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Reacts only when the cursor is the default one, so a click made while the hand cursor of
        ' a running drag is showing does not restart selection.
        If e.Button = MouseButtons.Left And Me.Cursor = Cursors.Default Then
            Clear_control_Details()
            Dim _cmb As Windows.Forms.DataGridView = CType(sender, System.Windows.Forms.DataGridView)
            Dim mouseLoc As Point = _cmb.PointToClient(Cursor.Position)
            Dim ht As DataGridView.HitTestInfo = _cmb.HitTest(mouseLoc.X, mouseLoc.Y)
            ' A hit on a column header returns before the control is selected, so header clicks do
            ' not start a move. The check compares the hit type by its enum name.
            If ht.Type.ToString = "ColumnHeader" Then
                Return
            Else
                CURRENT_CONTROL = CType(sender, Control)
                begin_location = e.Location
                _cmb.BringToFront()
                m_Moving = True
                CURRENT_CONTROL = CType(sender, Control)
                ' Unlike the other MouseDown handlers, the grid also highlights itself, loads its
                ' details and shows the property group box as soon as it is pressed.
                Set_Active_Color()
                Load_Control(0)
                Me.gbxControl.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ends a drag. It saves only when the position text box is filled and the control's X or Y
    ''' differs from the values there. For example, a control dropped at (110,46) while the boxes
    ''' hold 100 and 40 gets 110 and 46 written into the bound boxes, and then Save_Control writes
    ''' them to the database.
    ''' </summary>
    Private Sub MovableCtrl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If CURRENT_CONTROL Is Nothing Then Exit Sub
        If m_Moving = True Then
            m_Moving = False
            end_location = e.Location
            If X_LOCTextBox.Text <> String.Empty Then
                ' CDbl throws if the Y text box holds non-numeric text, and this handler has no
                ' Try block to catch it.
                If CURRENT_CONTROL.Location.X <> CDbl(X_LOCTextBox.Text) Or CURRENT_CONTROL.Location.Y <> CDbl(Y_LOCTextBox.Text) Then
                    X_LOCTextBox.Text = CURRENT_CONTROL.Location.X
                    Y_LOCTextBox.Text = CURRENT_CONTROL.Location.Y
                    Save_Control()
                End If
            End If
        End If
        ' The cursor is reset even when no drag was in progress, which undoes the hand cursor set
        ' by the move handlers.
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Generic mover for any selected control type. New location = cursor in panel coordinates
    ''' minus the grab offset. For example, a grab at (10,4) with the cursor at panel point (120,50)
    ''' places the control at (110,46), so the grabbed point stays under the cursor.
    ''' </summary>
    Private Sub Control_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
        If CURRENT_CONTROL Is Nothing Then Exit Sub
        ' Skips the move when the sender's ToString matches this form with that exact caption
        ' text, so a change to the form's caption changes which senders pass this test.
        If m_Moving = True And Not (sender.ToString = "CALDATOR.frmFormDesigner, Text: Validation-Designer") Then
            Me.Cursor = Cursors.Hand
            ' Refresh repaints the form on every move step so the old control image does not stay
            ' on screen.
            Me.Refresh()
            Dim newlocation As Point = GetCursorPosition()
            If Not (newlocation = begin_location) Then
                    CURRENT_CONTROL.Location = New Point(newlocation.X - begin_location.X, newlocation.Y - begin_location.Y)
            End If
        End If
        Catch ex As Exception
            ' Any exception during a move ends the drag, so a later MouseMove does nothing until
            ' the next MouseDown.
            m_Moving = False
        End Try
    End Sub
    Private Sub MovableLabel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            If CURRENT_CONTROL Is Nothing Then Exit Sub
            ' Runs only when the selected control's runtime type name is exactly Label. Derived
            ' types fail this string test. If the sender cannot be cast to Label, the Catch ends
            ' the drag.
            If m_Moving = True And Not (sender.ToString = "CALDATOR.frmFormDesigner, Text: Validation-Designer") And CURRENT_CONTROL.GetType.ToString = "System.Windows.Forms.Label" Then
                Me.Cursor = Cursors.Hand
                Me.Refresh()
                Dim label As Windows.Forms.Label = CType(sender, Label)
                Dim newlocation As Point = GetCursorPosition()
                If Not (newlocation = begin_location) Then
                    label.Location = New Point(newlocation.X - begin_location.X, newlocation.Y - begin_location.Y)
                End If
            End If
        Catch ex As Exception
            m_Moving = False
        End Try
    End Sub
    Private Sub MovableText_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If CURRENT_CONTROL Is Nothing Then Exit Sub
        Try
            ' Same move logic restricted to a selected control whose type name is exactly TextBox.
            ' The null check sits outside the Try, so it cannot throw into the Catch.
            If m_Moving = True And Not (sender.ToString = "CALDATOR.frmFormDesigner, Text: Validation-Designer") And CURRENT_CONTROL.GetType.ToString = "System.Windows.Forms.TextBox" Then
                Me.Cursor = Cursors.Hand
                Me.Refresh()
                Dim label As Windows.Forms.TextBox = CType(sender, Windows.Forms.TextBox)
                Dim newlocation As Point = GetCursorPosition()
                If Not (newlocation = begin_location) Then
                    label.Location = New Point(newlocation.X - begin_location.X, newlocation.Y - begin_location.Y)
                End If
            End If
        Catch ex As Exception
            m_Moving = False
        End Try
    End Sub
    Private Sub MovableChk_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If CURRENT_CONTROL Is Nothing Then Exit Sub
        Try
            ' Same move logic for a selected control whose type name is exactly CheckBox.
            If m_Moving = True And Not (sender.ToString = "CALDATOR.frmFormDesigner, Text: Validation-Designer") And CURRENT_CONTROL.GetType.ToString = "System.Windows.Forms.CheckBox" Then
                Me.Cursor = Cursors.Hand
                Me.Refresh()
                Dim label As Windows.Forms.CheckBox = CType(sender, Windows.Forms.CheckBox)
                Dim newlocation As Point = GetCursorPosition()
                If Not (newlocation = begin_location) Then
                    label.Location = New Point(newlocation.X - begin_location.X, newlocation.Y - begin_location.Y)
                End If
            End If
        Catch ex As Exception
            m_Moving = False
        End Try

    End Sub
    Private Sub Movablecmb_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If CURRENT_CONTROL Is Nothing Then Exit Sub
        Try
            ' Same move logic for a selected control whose type name is exactly ComboBox.
            If m_Moving = True And Not (sender.ToString = "CALDATOR.frmFormDesigner, Text: Validation-Designer") And CURRENT_CONTROL.GetType.ToString = "System.Windows.Forms.ComboBox" Then
                Me.Cursor = Cursors.Hand
                Me.Refresh()
                Dim label As Windows.Forms.ComboBox = CType(sender, Windows.Forms.ComboBox)
                Dim newlocation As Point = GetCursorPosition()
                If Not (newlocation = begin_location) Then
                    label.Location = New Point(newlocation.X - begin_location.X, newlocation.Y - begin_location.Y)
                End If
            End If
        Catch ex As Exception
            m_Moving = False
        End Try
    End Sub
    Dim f As Point
    Private Sub dgv_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If CURRENT_CONTROL Is Nothing Then Exit Sub
        Try
            ' Grid mover. AndAlso short-circuits, so the type-name test runs only while a drag is
            ' active. The grid is placed at panel cursor coordinates minus the grab offset, and
            ' only when the screen cursor position differs from f.
            If m_Moving = True AndAlso Not (sender.ToString = "CALDATOR.frmFormDesigner, Text: Validation-Designer") AndAlso CURRENT_CONTROL.GetType.ToString = "System.Windows.Forms.DataGridView" Then
                Me.Cursor = Cursors.Hand
                Me.Refresh()
                Dim dgv As Windows.Forms.DataGridView = CType(sender, Windows.Forms.DataGridView)
                Dim pt As New Point(Cursor.Position.X, Cursor.Position.Y)
                Dim pt1 As Point = Me.pnldesigner.PointToClient(Cursor.Position)
                If pt <> f Then dgv.Location = New Point(pt1.X - begin_location.X, pt1.Y - begin_location.Y)
            End If
        Catch ex As Exception
            m_Moving = False
        End Try
    End Sub
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Save_Control()
    End Sub
    ''' <summary>
    ''' Guards Save_Control's Catch so that a DataTable index error triggers at most one nested
    ''' retry. It is reset once that retry returns.
    ''' </summary>
    Private _saveRetrying As Boolean = False
    ''' <summary>
    ''' Saves the selected control's bound properties. When the vector option is checked, an empty
    ''' identifier blocks the save and marks the box red. Otherwise the fields are pushed into the
    ''' row and the adapter is updated only if the table has pending changes.
    ''' </summary>
    Public Sub Save_Control()
        Try
            If Me.rbVektor.Checked = True Then
                If Me.INDEX_NAMETextBox.Text = "" Then
                    MsgBox("Bitte definieren Sie den Bezeichner für dieses Processmanager-Item:", MsgBoxStyle.Exclamation)
                    INDEX_NAMETextBox.BackColor = Color.Red
                    Exit Sub
                Else
                    INDEX_NAMETextBox.BackColor = Color.White
                End If
            End If
            ' Commits pending bound edits to the row so GetChanges can see them. Without it, edits
            ' still in the text boxes would be reported as no change.
            ' Mono's EndEdit reads no bound field (.NET's does), so the fields are written first
            For Each b As Binding In Me.TBPM_PROFILE_CONTROLSBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            Me.TBPM_PROFILE_CONTROLSBindingSource.EndEdit()
            ' GetChanges returns Nothing when no row was added, changed or deleted. In that case
            ' no database call is made and the status label is hidden.
            If Not Me.BrilaZo.TBPM_PROFILE_CONTROLS.GetChanges Is Nothing Then
                ' The user name is set after the change check, so it is only recorded for saves
                ' that actually change something. The second EndEdit commits this extra field
                ' before the Update.
                Me.CHANGED_WHOTextBox.Text = Environment.UserName
                Me.TBPM_PROFILE_CONTROLSBindingSource.EndEdit()
                Me.TBPM_PROFILE_CONTROLSTableAdapter.Update(Me.BrilaZo.TBPM_PROFILE_CONTROLS)
                Me.tslblAenderungen.Visible = True
                Me.tslblAenderungen.Text = "Änderungen gespeichert - " & Now()
            Else
                Me.tslblAenderungen.Visible = False
            End If
            ' A null CURRENT_CONTROL throws here after the update has already run, and the Catch
            ' then shows the null-reference message.
            Dim t As String = CURRENT_CONTROL.GetType.ToString
            If t.Contains("DataGridView") Then
                Dim _dgv As DataGridView = CType(CURRENT_CONTROL, DataGridView)
                If _dgv.ColumnCount > 1 Then
                End If
            End If
        Catch ex As Exception
            ' Decided by message text, so it depends on the language of the framework messages.
            ' These two DataTable index errors retry the whole save once, an open DataReader error
            ' drops the save without a message, and anything else is shown.
            If (ex.Message.ToLower.Contains("interne datatable") Or ex.Message.ToLower.Contains("internal index is corrupted")) And Not _saveRetrying Then
                ' The flag is set before the recursive call, so a second index error inside the
                ' retry falls through to the message branch instead of retrying again.
                _saveRetrying = True
                Save_Control()
                _saveRetrying = False
            ElseIf ex.Message.ToLower.Contains("geöffneter datareader") Or ex.Message.ToLower.Contains("open datareader") Then
                ' The save is abandoned with no message and no retry, so the user gets no sign
                ' that nothing was written.
                Exit Sub
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Save Control:")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Ignores a cleared selection. The display-only entry forces read-only mode and turns off and
    ''' disables value loading and validation, and any other entry enables them again. Outside of
    ''' _loading, every change is saved.
    ''' </summary>
    Private Sub cmbIndex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbIndex.SelectedIndexChanged
        If Me.cmbIndex.SelectedIndex = -1 Then Exit Sub
        If Me.cmbIndex.Text = "DD PM-ONLY FOR DISPLAY" Then
            ' Order matters: checking read-only first fires READ_ONLYCheckBox_CheckedChanged,
            ' which checks both boxes, and the next lines uncheck them again. If read-only was
            ' already checked, no event fires.
            Me.READ_ONLYCheckBox.Checked = True
            Me.LOAD_IDX_VALUECheckBox.Checked = False
            Me.LOAD_IDX_VALUECheckBox.Enabled = False
            Me.VALIDATIONCheckBox.Checked = False
            Me.VALIDATIONCheckBox.Enabled = False
        Else
            Me.LOAD_IDX_VALUECheckBox.Enabled = True
            Me.VALIDATIONCheckBox.Enabled = True
        End If
        If _loading = False Then Me.Save_Control()
    End Sub
    ''' <summary>
    ''' Toolbox drag start. MouseIsDown is cleared before DoDragDrop so one press starts only one
    ''' drag. The payload string "cmb" tells the drop target which kind of control to create.
    ''' </summary>
    Private Sub btncmb_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btncmb.MouseMove
        If MouseIsDown Then
            MouseIsDown = False
            btncmb.DoDragDrop("cmb", DragDropEffects.Copy)
        End If
    End Sub
    ''' <summary>
    ''' Shows the choice-list label and text box only while the choice-list checkbox is checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAuswahlliste.CheckedChanged
        If CheckBoxAuswahlliste.Checked = True Then
            lblAuswahlliste.Visible = True
            CHOICE_LISTTextBox.Visible = True
        Else
            lblAuswahlliste.Visible = False
            CHOICE_LISTTextBox.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Deletes by the designer control's Name, which delete_Control uses to look up the database
    ''' GUID.
    ''' </summary>
    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        If Not CURRENT_CONTROL Is Nothing Then
            delete_Control(CURRENT_CONTROL.Name)
        End If
    End Sub
    ''' <summary>
    ''' For label-type controls (type name containing Label) it first commits the binding edit. If
    ''' the caption then differs, the designer control gets the new text, the box is synced back
    ''' from it, and the control is saved. CURRENT_CONTROL is used outside the Try, so it must not
    ''' be Nothing here.
    ''' </summary>
    Private Sub CTRL_TEXTTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CTRL_TEXTTextBox.LostFocus
        Try
            Dim t As String = CURRENT_CONTROL.GetType.ToString
            If t.Contains("Label") Then
                Me.TBPM_PROFILE_CONTROLSBindingSource.EndEdit()
            End If
        Catch ex As Exception
            MsgBox("Fehler bei CTRL_TEXTTextBox.LostFocus:" & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        End Try
        If Not CURRENT_CONTROL.Text = CTRL_TEXTTextBox.Text Then
            CURRENT_CONTROL.Text = CTRL_TEXTTextBox.Text
            CTRL_TEXTTextBox.Text = CURRENT_CONTROL.Text
            Me.Save_Control()
        End If
    End Sub
    ''' <summary>
    ''' Commits the edit for types whose name contains TextBox. A save runs when the typed name
    ''' differs from the designer control's Name, but the designer control itself is not renamed
    ''' here.
    ''' </summary>
    Private Sub NAMETextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NAMETextBox.LostFocus
        Try
            Dim t As String = CURRENT_CONTROL.GetType.ToString
            If t.Contains("TextBox") Then
                Me.TBPM_PROFILE_CONTROLSBindingSource.EndEdit()
            End If
        Catch ex As Exception
            MsgBox("Fehler bei NAMETextBox.LostFocus:" & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        End Try
        If Not CURRENT_CONTROL.Name = NAMETextBox.Text Then
            Me.Save_Control()
        End If
    End Sub
    ''' <summary>
    ''' Widens by 5 pixels, mirrors the new width into the bound text box, and saves.
    ''' </summary>
    Private Sub btnwidth_plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnwidth_plus.Click
        If Not CURRENT_CONTROL Is Nothing Then
            CURRENT_CONTROL.Size = New Size(CURRENT_CONTROL.Width + 5, CURRENT_CONTROL.Height)
            WIDTHTextBox.Text = CURRENT_CONTROL.Size.Width
            Me.Save_Control()
        End If
    End Sub

    ''' <summary>
    ''' Narrows by 5 pixels with no lower bound check. The Size setter and any control minimum
    ''' decide the final width written to the text box.
    ''' </summary>
    Private Sub btnwidth_minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnwidth_minus.Click
        If Not CURRENT_CONTROL Is Nothing Then
            CURRENT_CONTROL.Size = New Size(CURRENT_CONTROL.Width - 5, CURRENT_CONTROL.Height)
            WIDTHTextBox.Text = CURRENT_CONTROL.Size.Width
            Me.Save_Control()
        End If
    End Sub

    ''' <summary>
    ''' Adds 5 pixels. A TextBox taller than 21 pixels is switched to Multiline, because a
    ''' single-line TextBox does not grow in height, so 20 becomes 25 and turns multiline.
    ''' </summary>
    Private Sub btnheight_plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnheight_plus.Click
        If Not CURRENT_CONTROL Is Nothing Then
            Dim iNewHeight As Int32 = CURRENT_CONTROL.Height
            iNewHeight = iNewHeight + 5
            If iNewHeight > 21 Then
                Dim _txt As Windows.Forms.TextBox = TryCast(CURRENT_CONTROL, Windows.Forms.TextBox)
                If _txt IsNot Nothing Then _txt.Multiline = True
            End If
            CURRENT_CONTROL.Size = New Size(CURRENT_CONTROL.Width, iNewHeight)
            HEIGHTTextBox.Text = iNewHeight
            Me.Save_Control()
        End If
    End Sub

    ''' <summary>
    ''' Removes 5 pixels. Below 22 a TextBox goes back to single-line, so 26 becomes 21 and clears
    ''' Multiline. The text box receives the requested height even if the control ends up with a
    ''' different one.
    ''' </summary>
    Private Sub btnheight_minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnheight_minus.Click
        If Not CURRENT_CONTROL Is Nothing Then
            Dim iNewHeight As Int32 = CURRENT_CONTROL.Height
            iNewHeight = iNewHeight - 5
            If iNewHeight < 22 Then
                Dim _txt As Windows.Forms.TextBox = TryCast(CURRENT_CONTROL, Windows.Forms.TextBox)
                If _txt IsNot Nothing Then _txt.Multiline = False
            End If
            CURRENT_CONTROL.Size = New Size(CURRENT_CONTROL.Width, iNewHeight)
            HEIGHTTextBox.Text = iNewHeight
            Me.Save_Control()
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag with payload "dtp" for a new date picker.
    ''' </summary>
    Private Sub Button2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btndtp.MouseMove
        If MouseIsDown Then
            MouseIsDown = False
            btndtp.DoDragDrop("dtp", DragDropEffects.Copy)
        End If
    End Sub
    ''' <summary>
    ''' Starts a drag with payload "dgv" for a new grid.
    ''' </summary>
    Private Sub btnVektor_MouseMove(sender As Object, e As MouseEventArgs) Handles btnVektor.MouseMove
        If MouseIsDown Then
            MouseIsDown = False
            btnVektor.DoDragDrop("dgv", DragDropEffects.Copy)
        End If
    End Sub
    ''' <summary>
    ''' Starts a drag with payload "tb" for a new table control.
    ''' </summary>
    Private Sub btnTabelle_MouseMove(sender As Object, e As MouseEventArgs) Handles btnTabelle.MouseMove
        If MouseIsDown Then
            MouseIsDown = False
            btnVektor.DoDragDrop("tb", DragDropEffects.Copy)
        End If
    End Sub
    ''' <summary>
    ''' Starts a drag with payload "chk" for a new checkbox.
    ''' </summary>
    Private Sub Button1_MouseMove(sender As Object, e As MouseEventArgs) Handles btnCheckbox.MouseMove
        If MouseIsDown Then
            MouseIsDown = False
            btnCheckbox.DoDragDrop("chk", DragDropEffects.Copy)
        End If
    End Sub
    ''' <summary>
    ''' rbIndex and rbVektor set the same two states in opposite directions: the index combo or the
    ''' identifier box is visible, never both, and the label text changes to match.
    ''' </summary>
    Private Sub rbIndex_CheckedChanged(sender As Object, e As EventArgs) Handles rbIndex.CheckedChanged
        If Me.rbIndex.Checked = True Then
            Me.cmbIndex.Visible = True
            Me.INDEX_NAMETextBox.Visible = False
            Me.lblIndex.Text = "Zugeordneter Index"
        Else
            Me.cmbIndex.Visible = False
            Me.INDEX_NAMETextBox.Visible = True
            Me.lblIndex.Text = "Bezeichner und getätigte Eingabe werden in das Vektorfeld geschrieben"
        End If
    End Sub
    Private Sub rbVektor_CheckedChanged(sender As Object, e As EventArgs) Handles rbVektor.CheckedChanged
        If rbVektor.Checked = True Then
            Me.INDEX_NAMETextBox.Visible = True
            Me.cmbIndex.Visible = False
            Me.lblIndex.Text = "Bezeichner und getätigte Eingabe werden in das Vektorfeld geschrieben"
        Else
            Me.INDEX_NAMETextBox.Visible = False
            Me.cmbIndex.Visible = True
            Me.lblIndex.Text = "Zugeordneter Index"
        End If
    End Sub
    ''' <summary>
    ''' Writes the identifier straight through an adapter command, prefixed with "[%VKT", with the
    ''' current user name. This happens only when the box has text and a control ID is set, and it
    ''' bypasses the binding source and Save_Control.
    ''' </summary>
    Private Sub INDEX_NAMETextBox_Leave(sender As Object, e As EventArgs) Handles INDEX_NAMETextBox.Leave
        If Me.INDEX_NAMETextBox.Text <> "" And CURRENT_CONTROL_ID <> 0 Then
            Me.TBPM_PROFILE_CONTROLSTableAdapter.cmdUpdateIndexname("[%VKT" & Me.INDEX_NAMETextBox.Text, Environment.UserName, CURRENT_CONTROL_ID)
        End If
    End Sub
    ''' <summary>
    ''' Checking read-only also checks validation and value loading. Unchecking it leaves both boxes
    ''' as they are.
    ''' </summary>
    Private Sub READ_ONLYCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles READ_ONLYCheckBox.CheckedChanged
        If READ_ONLYCheckBox.Checked = True Then
            VALIDATIONCheckBox.Checked = True
            LOAD_IDX_VALUECheckBox.Checked = True
        End If
    End Sub
    Private Sub btnrefresh_Click(sender As Object, e As EventArgs) Handles btnrefresh.Click
        Controls_laden()
    End Sub
    ''' <summary>
    ''' The connection table is refilled after the connection dialog closes so that the combo shows
    ''' the edited connections. A refill failure is only logged.
    ''' </summary>
    Private Sub btnShowConnections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowConnections.Click
        frmConnection.ShowDialog()
        Try
            Me.TBPM_CONNECTIONTableAdapter.Fill(Me.BrilaZo.TBPM_CONNECTION)
        Catch ex As Exception
            ClassLogger.Add(ex.Message, True)
        End Try
    End Sub
#End Region
#Region "SQL-Designer"
    ''' <summary>
    ''' Uses the selected connection ID or 0, commits pending row edits like Save_Control does but
    ''' without the identifier check, and then opens the SQL designer for the current control ID.
    ''' </summary>
    Private Sub btnEditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditor.Click
        Dim _conID As Integer = 0
        If cmbConnection.SelectedValue > 0 Then
            _conID = CInt(Me.cmbConnection.SelectedValue)
        End If
        Me.TBPM_PROFILE_CONTROLSBindingSource.EndEdit()
        If Not Me.BrilaZo.TBPM_PROFILE_CONTROLS.GetChanges Is Nothing Then
            Me.CHANGED_WHOTextBox.Text = Environment.UserName
            Me.TBPM_PROFILE_CONTROLSBindingSource.EndEdit()
            Me.TBPM_PROFILE_CONTROLSTableAdapter.Update(Me.BrilaZo.TBPM_PROFILE_CONTROLS)
        End If
        If CURRENT_CONTROL_ID <> 0 Then
            'load Designer GUI
            Dim _sql As String = "SELECT T.CONNECTION_ID,T1.BEZEICHNUNG AS 'CON_STRING',ISNULL(T.SQL_UEBERPRUEFUNG,'') AS 'SQL_COMMAND' " &
            "FROM TBPM_PROFILE_CONTROLS T, TBPM_CONNECTION T1 " &
            "WHERE T.CONNECTION_ID = T1.GUID AND T.GUID = " & CURRENT_CONTROL_ID
            ' The CURRENT_* values set here are set before frmSQL_DESIGNER is shown modally. After
            ' it closes, the control is reloaded and tab index 2 is selected.
            CURRENT_DT_SQL_CONFIG_TABLE = ClassDatabase.Return_Datatable(_sql, True)
            CURRENT_INDEX_ID = CURRENT_CONTROL_ID 'ControlID
            CURRENT_DESIGN_TYPE = "INPUT_INDEX" 'DESIGN_TYPE
            CURRENT_SQL_COMAMND = Me.SQL_CommandTextBox.Text 'SQL_COMMAND
            CURRENT_SQL_CON = _conID 'CON_GUID
            frmSQL_DESIGNER.ShowDialog()
            Call Load_Control(CURRENT_CONTROL_ID)
            Me.TabControlEigenschaften.SelectedIndex = 2
        Else
            MsgBox("Please choose a control!", MsgBoxStyle.Information)
        End If
    End Sub
#End Region
End Class
End Namespace
