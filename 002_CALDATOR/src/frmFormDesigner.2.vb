' Hosts the form designer for the current profile, rebuilding the controls stored in
' TBPM_PROFILE_CONTROLS for CURRENT_ProfilGUID onto pnldesigner and adding new ones by drag and
' drop from the toolbox buttons. Each new control is written to the database as soon as it is
' dropped, and its database GUID is kept in the control's Tag so that Load_Control can fetch its
' row later. Dragging runs from MouseDown (sets MouseIsDown) to MouseMove (starts DoDragDrop with
' a type code) to the panel's DragEnter and DragDrop, which creates the control. Load must
' initialise _windreamPM before Load_indexe runs, because the index lists come from it. On
' closing, every non-label control must have an index name or the form stays open.
Imports CALDATOR

Namespace CALDATOR
Partial Public Class frmFormDesigner
    Inherits System.Windows.Forms.Form

#Region "Events"

    Private Sub frmFormDesigner_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Only a saved profile (GUID above zero) is checked; labels are left out by the query
        ' because they need no index.
        If CURRENT_ProfilGUID > 0 Then
            'first check if all requirements complete
            Dim tbl As DataTable = ClassDatabase.Return_Datatable(String.Format("SELECT * FROM TBPM_PROFILE_CONTROLS WHERE PROFIL_ID = {0} AND (CTRL_TYPE <> 'LBL')", CURRENT_ProfilGUID), True)
            ' The group box is hidden while checking and shown again only when some control fails
            ' the check.
            gbxControl.Visible = False 'reset rendersize
            For Each rows As DataRow In tbl.Rows
                ' A missing index is either a DBNull column or an empty string; each control
                ' without one gets its own message, and e.Cancel stays True once any row fails.
                If rows("INDEX_NAME").GetType.ToString.ToLower = "system.dbnull" Or rows("INDEX_NAME").ToString = "" Then
                    MsgBox("Für das Control '" & rows("NAME") & "' wurde noch keine Indexdefintion hinterlegt!", MsgBoxStyle.Exclamation, "Unvollständige Konfiguration:")
                    e.Cancel = True
                    gbxControl.Visible = True

                End If

            Next

        End If

        Dim FrmControlDetail = Application.OpenForms().OfType(Of frmControl_Detail)()
        If FrmControlDetail.Any Then
            frmTableColumn.Close()
        End If


    End Sub

    Private Sub frmFormDesigner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblDesign.Text = "FormDesigner für Profil: " & CURRENT_ProfilName
            ' The panel is emptied here and again in Controls_laden, so a reload never doubles the
            ' controls.
            pnldesigner.Controls.Clear()
            Try
                ' A windream init failure is only reported and loading goes on; Load_indexe then
                ' uses _windreamPM, and any error it raises is caught by the outer handler.
                _windreamPM = New ClassPMWindream
                _windreamPM.Init()
            Catch ex As Exception
                MsgBox("Fehler bei Initialisieren von windream: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
            End Try

            Try
                ' All table adapters get the shared connection string before the first Fill, since
                ' Fill opens the adapter's own connection.
                Me.TBPM_PROFILE_CONTROLSTableAdapter.Connection.ConnectionString = MyConnectionString
                Me.TBPM_CONNECTIONTableAdapter.Connection.ConnectionString = MyConnectionString
                Me.TBWH_CHECK_PROFILE_CONTROLSTableAdapter.Connection.ConnectionString = MyConnectionString
                Me.TBPM_CONTROL_TABLETableAdapter.Connection.ConnectionString = MyConnectionString
                Me.TBPM_CONNECTIONTableAdapter.Fill(Me.BrilaZo.TBPM_CONNECTION)
            Catch ex As Exception
                MsgBox("Fehler bei Laden der Connection-Strings und Grunddaten: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
            End Try


            ' Index names are loaded before the controls, so cmbIndex is filled before any control
            ' is selected.
            Load_indexe()
            Controls_laden()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "error loading form:")
        End Try

    End Sub


    Private Sub DragDropButtons_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnlabel.MouseDown, btntextbox.MouseDown, btncmb.MouseDown, btndtp.MouseDown, btnCheckbox.MouseDown, btnVektor.MouseDown, btnTabelle.MouseDown
        ' MouseIsDown arms the MouseMove handlers; CURRENT_CONTROL is reset so the control about
        ' to be dropped becomes the new selection.
        MouseIsDown = True
        CURRENT_CONTROL = Nothing
        Try
            ' Clearing the binding source detaches the property fields from the last selected
            ' control; any error here is ignored.
            TBPM_PROFILE_CONTROLSBindingSource.Clear()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnlabel_MouseMove(sender As Object, e As MouseEventArgs) Handles btnlabel.MouseMove
        ' DoDragDrop does not return until the drop ends. Resetting the flag before it starts only
        ' one drag per button press (Mono's drag loop sends the button another MouseMove).
        If MouseIsDown Then
            MouseIsDown = False
            btnlabel.DoDragDrop("lbl", DragDropEffects.Copy)
        End If
    End Sub
    Private Sub btntextbox_MouseMove(sender As Object, e As MouseEventArgs) Handles btntextbox.MouseMove
        If MouseIsDown Then
            MouseIsDown = False
            btntextbox.DoDragDrop("txt", DragDropEffects.Copy)
        End If
    End Sub

    Private Sub Panel2_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles pnldesigner.DragDrop

        ' The suffix comes from Random.Next(8, 100), so it lies between 8 and 99; with suffix 42
        ' and type code "txt" the new control is named "txt42".
        Dim Zufall As New Random
        Dim rcontrolID As Integer = Zufall.Next(8, 100)
        Dim ControlArt As Byte
        ' The text payload is the short type code passed to DoDragDrop; a code not in the chain
        ' below creates nothing.
        Dim text As Object = e.Data.GetData(DataFormats.Text)

        If text = "lbl" Then
            add_newlabel("lbl" & rcontrolID.ToString)
        ElseIf text = "txt" Then
            add_newtextbox("txt" & rcontrolID)
        ElseIf text = "cmb" Then
            add_newCombobox("cmb" & rcontrolID)
        ElseIf text = "dtp" Then
            add_newDTP("dtp" & rcontrolID)
        ElseIf text = "dgv" Then
            add_newDGV("dgv" & rcontrolID)
        ElseIf text = "chk" Then
            add_newCheckbox("chk" & rcontrolID)
        ElseIf text = "tb" Then
            add_newTABLE("tb" & rcontrolID)
        End If
    End Sub
    Private Sub Panel2_DragEnter(sender As Object, e As DragEventArgs) Handles pnldesigner.DragEnter
        ' Only text payloads are accepted, which matches the type codes the toolbox buttons send.
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Looks up the stored GUID by profile and control name and also stores it in
    ''' CURRENT_CONTROL_ID; if the lookup fails it shows the error and returns 0.
    ''' </summary>
    Private Function GetControlGUID(ByVal control_name As String)
        Try
            CURRENT_CONTROL_ID = TBPM_PROFILE_CONTROLSTableAdapter.cmdGetGUID(CURRENT_ProfilGUID, control_name).Value
            Return CURRENT_CONTROL_ID
        Catch ex As Exception
            MsgBox("Fehler bei GetControlGUID: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Builds a label at the drop position, registers the drag and click handlers, and inserts its
    ''' row before reading the new GUID back into Tag.
    ''' </summary>
    Public Function add_newlabel(ByVal lblname As String)

        Try
            'first add to database (so we dont lost it)
            Dim label As New Label
            label.Name = lblname
            label.Text = "Bez. definieren"
            label.AutoSize = True

            ' Cursor.Position is in screen coordinates; PointToClient turns it into panel
            ' coordinates so the label appears where it was dropped.
            Dim DropPoint As Point = pnldesigner.PointToClient(Cursor.Position)
            label.Location = New Point(DropPoint)
            pnldesigner.Controls.Add(label)
            CURRENT_CONTROL = label


            AddHandler label.Click, AddressOf OnlblClick
            AddHandler label.MouseDown, AddressOf MovableLabel_MouseDown
            AddHandler label.MouseUp, AddressOf MovableCtrl_MouseUp
            AddHandler label.MouseMove, AddressOf Control_MouseMove

            ' The insert runs after the label is on the panel, so the saved X and Y are its actual
            ' location.
            TBPM_PROFILE_CONTROLSTableAdapter.cmdInsertAnlage(CURRENT_ProfilGUID, label.Name, "LBL", _
                                                lblname, label.Location.X, label.Location.Y, System.Environment.UserName, 16, 200)

            ' GetLastID gives the highest GUID for the profile, taken here to be the row that was
            ' just inserted.
            CURRENT_CONTROL.Tag = GetLastID()
            btnsave.Visible = True

        Catch ex As Exception
            MsgBox("Fehler bei Anlegen Label: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, Nothing)
        End Try
    End Function
    ''' <summary>
    ''' Rebuilds a saved label; Tag takes the stored GUID so that Load_Control can find its row
    ''' without a name lookup.
    ''' </summary>
    Public Function add_existing_label(ByVal ID As Integer, ByVal lblname As String, ByVal text As String, ByVal x As Integer, ByVal y As Integer, ByVal vwidth As Integer, ByVal vheight As Integer)
        Dim label As New Label
        label.Tag = ID
        label.Name = lblname
        label.Text = text
        label.AutoSize = True

        label.Location = New Point(x, y)
        pnldesigner.Controls.Add(label)

        AddHandler label.Click, AddressOf OnlblClick
        AddHandler label.MouseDown, AddressOf MovableLabel_MouseDown
        AddHandler label.MouseUp, AddressOf MovableCtrl_MouseUp
        AddHandler label.MouseMove, AddressOf Control_MouseMove

    End Function

    Private Function GetLastID()
        ' The MAX is limited to the current profile, so rows of other profiles do not affect the
        ' result.
        Dim sqlq As String = String.Format("SELECT MAX(GUID) FROM TBPM_PROFILE_CONTROLS WHERE PROFIL_ID = {0}", CURRENT_ProfilGUID)
        Return ClassDatabase.Execute_Scalar(sqlq, MyConnectionString, True)
    End Function

#End Region

    ''' <summary>
    ''' For indices {"A","B"} the list becomes "", "A", "B", "DD PM-ONLY FOR DISPLAY"; the leading
    ''' empty entry lets a control have no index, and SelectedIndex -1 leaves nothing selected.
    ''' </summary>
    Public Sub Load_indexe()
        Dim indices() As String
        cmbIndex.Items.Clear()
        indices = _windreamPM.GetIndicesByObjecttype(CURRENT_OBJECTTYPE)
        ' If the object type gives no indices, the combo box stays empty.
        If Not indices Is Nothing Then
            cmbIndex.Items.Add("")
            For Each index As String In indices
                cmbIndex.Items.Add(index)
            Next
            cmbIndex.Items.Add("DD PM-ONLY FOR DISPLAY")
            cmbIndex.SelectedIndex = -1

        End If

    End Sub

    ''' <summary>
    ''' Fills cmbIndex with only the date and datetime indices of the object type, after one empty
    ''' entry; for {"Name" (text), "Created" (date)} the list is "", "Created".
    ''' </summary>
    Public Sub Load_Indexe_Vektor()
        Try
            Dim indices() As String
            cmbIndex.Items.Clear()
            indices = _windreamPM.GetIndicesByObjecttype(CURRENT_OBJECTTYPE)
            If Not indices Is Nothing Then
                cmbIndex.Items.Add("")
                For Each index As String In indices
                    Dim adding As Boolean = False
                    Select Case _windreamPM.GetTypeOfIndex(index)
                        Case WINDREAMLib.WMIX_DATATYPE.WMIX_DATETIME
                            adding = True
                        Case WINDREAMLib.WMIX_DATATYPE.WMIX_DATE
                            adding = True

                        Case Else
                            adding = False
                    End Select

                    If adding Then
                        cmbIndex.Items.Add(index)
                    End If
                Next


            End If
        Catch ex As Exception
            MsgBox("Fehler bei Indexe Volltext eintragen: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
        End Try

    End Sub


    Public Sub Load_Control(Optional ByVal ID As Integer = 0)
        ' _loading stays True for the whole load and is reset both at the early Exit Sub and at
        ' the end.
        _loading = True
        Try
            TabControlEigenschaften.SelectedIndex = 0
            cmbIndex.Visible = False
            INDEX_NAMETextBox.Visible = False
            ' ID 0 means the selected control is being edited; its GUID comes from Tag, or by name
            ' lookup when Tag is still empty.
            If ID = 0 Then
                'Load edited control 
                If IsNothing(CURRENT_CONTROL.Tag) Then
                    Dim X = GetControlGUID(CURRENT_CONTROL.Name)
                    ' Tag is only set for a positive GUID; otherwise it stays Nothing,
                    ' CURRENT_CONTROL_ID becomes 0 and the group box is disabled below.
                    If X > 0 Then
                        CURRENT_CONTROL.Tag = X
                    End If
                End If
                CURRENT_CONTROL_ID = CURRENT_CONTROL.Tag
            Else
                'load new created
                CURRENT_CONTROL_ID = ID
            End If

            If Not CURRENT_CONTROL_ID = Nothing Then
                gbxControl.Enabled = True
                TBPM_PROFILE_CONTROLSTableAdapter.Fill(Me.BrilaZo.TBPM_PROFILE_CONTROLS, CURRENT_CONTROL_ID)
                Dim dt_profile_controls As DataTable = Me.BrilaZo.TBPM_PROFILE_CONTROLS
                ' If the fill returns no row, Rows(0) throws and the outer Catch reports it.
                Dim dr_profile_controls As DataRow = dt_profile_controls.Rows(0)
                If Not dr_profile_controls Is Nothing Then
                    ' A vector index is stored as "[%VKT" plus a name; "[%VKTDates" selects the
                    ' vector option and shows "Dates" in the text box, while any other value is
                    ' chosen from cmbIndex.
                    If dr_profile_controls("INDEX_NAME").ToString.StartsWith("[%VKT") Then
                        rbVektor.Checked = True
                        rbIndex.Checked = False
                        INDEX_NAMETextBox.Visible = True
                        cmbIndex.Visible = False
                        INDEX_NAMETextBox.Text = dr_profile_controls("INDEX_NAME").ToString.Replace("[%VKT", "")

                    Else
                        rbIndex.Checked = True
                        rbVektor.Checked = False
                        INDEX_NAMETextBox.Visible = False
                        cmbIndex.Visible = True
                        IDX_CMB(CURRENT_CONTROL.Name)

                    End If
                    Try
                        If Not CheckBoxAuswahlliste.Visible Then
                            ' This exit skips the reset at the end of the sub, so _loading must be
                            ' cleared here; btnsave is not shown on this path.
                            _loading = False
                            Exit Sub
                        End If
                        If dr_profile_controls("CHOICE_LIST") <> "" Then
                            CheckBoxAuswahlliste.Checked = True
                            CHOICE_LISTTextBox.Text = dr_profile_controls("CHOICE_LIST")
                        End If
                    Catch ex As Exception
                        ' Any error while reading or comparing CHOICE_LIST leaves the choice-list
                        ' box unchecked.
                        CheckBoxAuswahlliste.Checked = False

                    End Try

                End If

            Else
                gbxControl.Enabled = False
                tslblAenderungen.Visible = True
                tslblAenderungen.Text = "Konte das aktuelle Control nicht wählen!!"
            End If
            btnsave.Visible = True
        Catch ex As Exception
            ' Errors whose message mentions "Data Reader" are not shown.
            If Not ex.Message.Contains("Data Reader") Then
                MsgBox("Fehler bei Laden des Controls: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
            End If
        End Try
        _loading = False

    End Sub
#Region "Designer Controls und Felder laden"

    Public Sub Controls_laden()
        Try
            ' The typed table is filled with all rows of the profile and then walked row by row to
            ' rebuild each stored control.
            Me.TBPM_PROFILE_CONTROLSTableAdapter.FillByProfil(Me.BrilaZo.TBPM_PROFILE_CONTROLS, CURRENT_ProfilGUID)
            Dim Controls As DataTable
            pnldesigner.Controls.Clear()

            Controls = Me.BrilaZo.TBPM_PROFILE_CONTROLS

            For Each c As System.Data.DataRow In Controls.Rows
                ' CTRL_TYPE picks the builder; a row with any other type is skipped without a
                ' message.
                Select Case c.Item("CTRL_TYPE")
                    Case "TXT"
                        add_exisiting_textbox(c.Item("GUID"), c.Item("NAME"), c.Item("X_LOC"), c.Item("Y_LOC"), c.Item("WIDTH"), c.Item("HEIGHT"))
                    Case "LBL"
                        add_existing_label(c.Item("GUID"), c.Item("NAME"), c.Item("CTRL_TEXT"), c.Item("X_LOC"), c.Item("Y_LOC"), c.Item("WIDTH"), c.Item("HEIGHT"))
                    Case "CMB"
                        add_exisiting_Combobox(c.Item("GUID"), c.Item("NAME"), c.Item("X_LOC"), c.Item("Y_LOC"), c.Item("WIDTH"), c.Item("HEIGHT"))
                    Case "DTP"
                        add_exisiting_DTP(c.Item("GUID"), c.Item("NAME"), c.Item("X_LOC"), c.Item("Y_LOC"), c.Item("WIDTH"), c.Item("HEIGHT"))
                    Case "DGV"
                        add_exisitingDGV(c.Item("GUID"), c.Item("NAME"), c.Item("X_LOC"), c.Item("Y_LOC"), c.Item("WIDTH"), c.Item("HEIGHT"))
                    Case "CHK"
                        add_exisiting_Checkbox(c.Item("GUID"), c.Item("NAME"), c.Item("CTRL_TEXT"), c.Item("X_LOC"), c.Item("Y_LOC"), c.Item("WIDTH"), c.Item("HEIGHT"))
                    Case "TABLE"
                        add_exisitingTABLE(c.Item("GUID"), c.Item("NAME"), c.Item("X_LOC"), c.Item("Y_LOC"), c.Item("WIDTH"), c.Item("HEIGHT"))

                End Select

            Next
        Catch ex As Exception
            MsgBox("Fehler bei Controls_laden: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
        End Try


    End Sub
#End Region

End Class

End Namespace
