Namespace CALDATOR
Partial Public Class frmValidator
    Inherits System.Windows.Forms.Form

#Region "Drag"

    ''' <summary>
    ''' Places an auto-sized label at (x, y) on pnldesigner, with the control ID in Tag. It gets no
    ''' event handlers and takes no part in the first_control/last_control sequence. The returned
    ''' object is always Nothing, so callers reach the label through pnldesigner by its name.
    ''' </summary>
    Public Function add_label(ByVal CONTROL_ID As Integer, ByVal lblname As String, ByVal text As String, ByVal x As Integer, ByVal y As Integer)
        Dim add_label_ As Object = Nothing
        If Not LogErrorsOnly Then ClassLogger.Add($" >> In add_label - lblname: {lblname} x/y: {x}/{y}")
        Dim neuLbl As New System.Windows.Forms.Label
        neuLbl.Name = lblname
        neuLbl.Text = text
        neuLbl.AutoSize = True
        neuLbl.Tag = CONTROL_ID
        neuLbl.Location = New System.Drawing.Point(x, y)
        Me.pnldesigner.Controls.Add(neuLbl)
        If Not LogErrorsOnly Then ClassLogger.Add($" >> LBL: {lblname} hinzugefügt")
        Return add_label_
    End Function

    ''' <summary>
    ''' Adds a text box to pnldesigner and wires it into the keyboard flow: focus colouring, and the
    ''' KeyUp handler that runs dependent SQL lookups and then moves on. The returned object is
    ''' always Nothing.
    ''' </summary>
    Public Function add_textbox(ByVal CONTROL_ID As Integer, ByVal txtname As String, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal read_only As Boolean, ByVal loadindex As Boolean)
        Dim add_textbox_ As Object = Nothing
        If Not LogErrorsOnly Then ClassLogger.Add($" >> In add_textbox - txtname: {txtname} x/y: {x}/{y}")
        Dim neuTxtBox As New System.Windows.Forms.TextBox
        neuTxtBox.Name = txtname
        neuTxtBox.Tag = CONTROL_ID

        ' 12.01.2018 erlaube mehrzeilige Felder
        If height > 27 Then
            ' Heights above 27 make the box multiline and let Enter insert a line break. For
            ' example, height 60 gives a multiline box and height 20 a single-line one.
            neuTxtBox.Multiline = True
            neuTxtBox.AcceptsReturn = True
        Else
            neuTxtBox.Multiline = False
            neuTxtBox.AcceptsReturn = False
        End If

        ' Read-only boxes are also removed from the tab order, so the TAB sent by the key handlers
        ' passes over them.
        If read_only Then
            neuTxtBox.ReadOnly = True
            neuTxtBox.TabStop = False
        End If

        neuTxtBox.Size = New System.Drawing.Size(width, height)
        neuTxtBox.Location = New System.Drawing.Point(x, y)
        Me.pnldesigner.Controls.Add(neuTxtBox)
        AddHandler neuTxtBox.GotFocus, AddressOf OnTextBoxFocus
        AddHandler neuTxtBox.LostFocus, AddressOf OnTextBoxLostFocus
        AddHandler neuTxtBox.KeyUp, AddressOf OnTextBoxKeyUp
        ' first_control is set only once, by the first editable input added, and is the control
        ' Clear_all_Input focuses. last_control is overwritten by every input added, read-only or
        ' not, so the order of the add calls decides which control ends the entry.
        If first_control Is Nothing And read_only = False Then first_control = neuTxtBox
        last_control = neuTxtBox
        If Not LogErrorsOnly Then ClassLogger.Add($" >> TXT: {txtname} hinzugefügt")
        Return add_textbox_
    End Function

    ''' <summary>
    ''' Adds a combo box whose entries come from the DMS choice list named in the control's
    ''' CHOICE_LIST. A choice of an entry sends TAB on to the next control (OnCmbselectedIndex).
    ''' </summary>
    Public Function add_Combobox(ByVal CONTROL_ID As Integer, ByVal cmbname As String, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal read_only As Boolean, ByVal loadindex As Boolean, ByVal choicelist As String)
        Dim add_Combobox_ As Object = Nothing
        If Not LogErrorsOnly Then ClassLogger.Add($" >> In add_Combobox - cmbname: {cmbname} x/y: {x}/{y}")
        Dim neuCmb As New System.Windows.Forms.ComboBox
        neuCmb.Name = cmbname
        neuCmb.Tag = CONTROL_ID
        neuCmb.Size = New System.Drawing.Size(width, height)
        neuCmb.Location = New System.Drawing.Point(x, y)
        ' A read-only combo box is disabled rather than locked, so it can be neither changed nor
        ' reached by TAB.
        If read_only Then
            neuCmb.Enabled = False
            neuCmb.TabStop = False
        End If
        If choicelist <> "" Then
            ' The list is read as a DMS value list by its name (the base class's lookup).
            Dim items = DirectCast(_windreamPM, ClassWindream_allgemein).GetValuesfromAuswahlliste(choicelist)
            ' A list that returns Nothing leaves the box empty. Null entries are skipped, and the
            ' rest are added as their text in the order returned.
            If Not items Is Nothing Then
                For Each item As Object In items
                    If Not item Is Nothing Then neuCmb.Items.Add(item.ToString)
                Next
            End If
        End If
        Me.pnldesigner.Controls.Add(neuCmb)
        ' Selecting an entry moves focus on through OnCmbselectedIndex. The same first/last
        ' bookkeeping as for text boxes follows.
        AddHandler neuCmb.SelectedIndexChanged, AddressOf OnCmbselectedIndex
        If first_control Is Nothing And read_only = False Then first_control = neuCmb
        last_control = neuCmb
        If Not LogErrorsOnly Then ClassLogger.Add($" >> CMB: {cmbname} hinzugefügt")
        Return add_Combobox_
    End Function

    ''' <summary>
    ''' Adds a date picker in short date format. Its ValueChanged handler copies the date to
    ''' ValueDTP and tabs on. The returned object is always Nothing.
    ''' </summary>
    Public Function add_DTP(ByVal CONTROL_ID As Integer, ByVal dtpname As String, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal read_only As Boolean, ByVal loadindex As Boolean)
        Dim add_cmb As Object = Nothing
        If Not LogErrorsOnly Then ClassLogger.Add($" >> In add_DTP - dtpname: {dtpname} x/y: {x}/{y}")
        Dim neuDTP As New System.Windows.Forms.DateTimePicker
        neuDTP.Name = dtpname
        neuDTP.Tag = CONTROL_ID
        neuDTP.Size = New System.Drawing.Size(width, height)
        neuDTP.Location = New System.Drawing.Point(x, y)
        neuDTP.Format = DateTimePickerFormat.Short
        If read_only Then
            neuDTP.Enabled = False
            neuDTP.TabStop = False
        End If

        If Not LogErrorsOnly Then ClassLogger.Add($" >> In add_DTP - Get GUID ")
        ' The GUID of this control within the current profile is looked up by name and only
        ' written to the log.
        Dim GUID As Integer? = TBPM_PROFILE_CONTROLSTableAdapter.cmdGetGUID(CURRENT_ProfilGUID, dtpname)
        If Not LogErrorsOnly Then ClassLogger.Add($" >> In add_DTP - GUID: {CStr(GUID)}")
        Me.pnldesigner.Controls.Add(neuDTP)
        If Not LogErrorsOnly Then ClassLogger.Add($" >> CMB: {dtpname} hinzugefügt")
        AddHandler neuDTP.ValueChanged, AddressOf OnDTPValueChanged
        If first_control Is Nothing And read_only = False Then first_control = neuDTP
        last_control = neuDTP
        Return add_cmb
    End Function

    ''' <summary>
    ''' Here height and width come before x and y, unlike the other add_ methods, so callers must
    ''' pass them in this order.
    ''' </summary>
    Public Function add_DGV(ByVal CONTROL_ID As Integer, ByVal dgvname As String, ByVal height As Integer, ByVal width As Integer,
            ByVal x As Integer, ByVal y As Integer, ByVal read_only As Boolean, ByVal loadindex As Boolean)
        Dim add_DGV_ As Object = Nothing
        If Not LogErrorsOnly Then ClassLogger.Add($" >> In add_DGV - dgvname: {dgvname} x/y: {x}/{y}")
        Dim neuDGV As New System.Windows.Forms.DataGridView
        neuDGV.AllowUserToOrderColumns = False
        neuDGV.Name = dgvname
        neuDGV.Tag = CONTROL_ID
        neuDGV.Size = New System.Drawing.Size(width, height)
        neuDGV.Location = New System.Drawing.Point(x, y)
        neuDGV.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Aqua

        Dim column1 As New System.Windows.Forms.DataGridViewTextBoxColumn
        column1.HeaderText = ""
        column1.Name = "column1"
        ' The single unnamed column is 30 pixels narrower than the grid; for example, a 200-pixel
        ' grid gets a 170-pixel column.
        column1.Width = neuDGV.Width - 30
        neuDGV.Columns.Add(column1)
        If Not LogErrorsOnly Then ClassLogger.Add($" >> In add_DGV - Get GUID ")
        Dim GUID As Integer? = TBPM_PROFILE_CONTROLSTableAdapter.cmdGetGUID(CURRENT_ProfilGUID, dgvname)
        If Not LogErrorsOnly Then ClassLogger.Add($" >> In add_DGV - GUID: {CStr(GUID)}")

        Me.pnldesigner.Controls.Add(neuDGV)
        ' Each row that is validated runs onDGVRowValidating, which feeds the row's first cell
        ' into dependent SQL lookups.
        AddHandler neuDGV.RowValidating, AddressOf onDGVRowValidating
        If Not LogErrorsOnly Then ClassLogger.Add($" >> dgv: {dgvname} hinzugefügt")
        If first_control Is Nothing And Not read_only Then first_control = neuDGV
        last_control = neuDGV

        Return add_DGV_
    End Function

    ''' <summary>
    ''' Builds a table grid whose columns come from the profile's TBPM_CONTROL_TABLE definition.
    ''' Users may add rows but may not delete rows or resize columns or rows.
    ''' </summary>
    Public Function add_TABLE(ByVal CONTROL_ID As Integer, ByVal tableName As String, ByVal x As Integer, ByVal y As Integer, ByVal vwidth As Integer, ByVal vheight As Integer, ByVal read_only As Boolean)
        Dim add_TABLE_ As Object = Nothing
        Dim neuTablle As New System.Windows.Forms.DataGridView
        neuTablle.Name = tableName
        neuTablle.Size = New System.Drawing.Size(vwidth, vheight)
        neuTablle.Cursor = System.Windows.Forms.Cursors.Hand
        neuTablle.Tag = CONTROL_ID
        neuTablle.Location = New System.Drawing.Point(x, y)
        neuTablle.AllowUserToAddRows = True
        neuTablle.AllowUserToDeleteRows = False
        neuTablle.AllowUserToResizeColumns = False
        neuTablle.AllowUserToResizeRows = False
        neuTablle.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Aqua

        Dim GUID As Integer? = TBPM_PROFILE_CONTROLSTableAdapter.cmdGetGUID(CURRENT_ProfilGUID, tableName)
        ' When the GUID lookup returns Nothing the comparison is not True, so the grid is added
        ' with no columns. The same happens when no column rows are stored.
        If GUID > 0 Then
            ' Fill reloads the shared BrilaZo.TBPM_CONTROL_TABLE for this GUID, so its rows
            ' describe only this control. Each row gives the header text, column name and width in
            ' pixels, and columns are added in row order.
            TBPM_CONTROL_TABLETableAdapter.Fill(BrilaZo.TBPM_CONTROL_TABLE, GUID.Value)
            Dim awControlTable As DataTable = BrilaZo.TBPM_CONTROL_TABLE
            If awControlTable.Rows.Count > 0 Then
                For Each newRow As DataRow In awControlTable.Rows
                    Dim column As New System.Windows.Forms.DataGridViewTextBoxColumn
                    column.HeaderText = CStr(newRow("SPALTEN_HEADER"))
                    column.Name = CStr(newRow("SPALTENNAME"))
                    column.Width = CInt(newRow("SPALTENBREITE"))
                    neuTablle.Columns.Add(column)
                Next
            End If
        End If
        pnldesigner.Controls.Add(neuTablle)
        If Not LogErrorsOnly Then
            ClassLogger.Add($" >> Tabelle: {tableName} hinzugefügt")
        End If
        If first_control Is Nothing And read_only = False Then
            first_control = neuTablle
        End If
        last_control = neuTablle
        Return add_TABLE_
    End Function

    ''' <summary>
    ''' Adds an auto-sized check box with its control ID in Tag. Like labels, it gets no handlers
    ''' and leaves first_control and last_control untouched. The returned object is always Nothing.
    ''' </summary>
    Public Function add_Checkbox(ByVal CONTROL_ID As Integer, ByVal chkname As String, ByVal text As String, ByVal x As Integer, ByVal y As Integer, ByVal read_only As Boolean, ByVal loadindex As Boolean)
        Dim add_Checkbox_ As Object = Nothing
        If Not LogErrorsOnly Then ClassLogger.Add($" >> In add_label - lblname: {chkname} x/y: {x}/{y}")
        Dim neuCHK As New System.Windows.Forms.CheckBox
        neuCHK.Name = chkname
        neuCHK.Text = text
        neuCHK.Tag = CONTROL_ID
        neuCHK.AutoSize = True
        neuCHK.Location = New System.Drawing.Point(x, y)
        Me.pnldesigner.Controls.Add(neuCHK)
        If Not LogErrorsOnly Then ClassLogger.Add($" >> CHK: {chkname} hinzugefügt")

        Return add_Checkbox_
    End Function

    ''' <summary>
    ''' Resets the entry form for the next record: text boxes are emptied, combo boxes deselected
    ''' and grid rows removed, and then focus returns to the first editable control. Types are
    ''' matched by their exact type name, so date pickers, check boxes and labels keep their values.
    ''' </summary>
    Public Sub Clear_all_Input()
        For Each crlitem As System.Windows.Forms.Control In Me.pnldesigner.Controls
            Dim typeinfo As String = crlitem.GetType().ToString()
            If typeinfo = "System.Windows.Forms.TextBox" Then
                crlitem.Text = ""
            ElseIf typeinfo = "System.Windows.Forms.ComboBox" Then
                Dim crlcmb = CType(crlitem, System.Windows.Forms.ComboBox)
                ' Setting SelectedIndex to -1 raises SelectedIndexChanged, but OnCmbselectedIndex
                ' ignores -1, so no TAB is sent while clearing.
                crlcmb.SelectedIndex = -1
            ElseIf typeinfo = "System.Windows.Forms.DataGridView" Then
                Dim crltbl = CType(crlitem, System.Windows.Forms.DataGridView)
                If crltbl.Rows.Count > 0 Then crltbl.Rows.Clear()
            End If
        Next
        ' set_foreground runs before the focus call. first_control is Nothing when every input is
        ' read-only or no input was added, and then no control is focused.
        set_foreground()
        If first_control IsNot Nothing Then first_control.Focus()
    End Sub

    ''' <summary>
    ''' Colours the focused box lime and selects its text, so a new scan or keystroke replaces the
    ''' old value.
    ''' </summary>
    Public Sub OnTextBoxFocus(ByVal sender As Object, ByVal e As EventArgs)
        Dim tbx = CType(sender, System.Windows.Forms.TextBox)
        tbx.BackColor = System.Drawing.Color.Lime
        tbx.SelectAll()
    End Sub

    ''' <summary>
    ''' Restores the white background when focus leaves, undoing OnTextBoxFocus.
    ''' </summary>
    Public Sub OnTextBoxLostFocus(ByVal sender As Object, ByVal e As EventArgs)
        Dim tbx = CType(sender, System.Windows.Forms.TextBox)
        tbx.BackColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' Acts on Enter or Tab in a non-empty box, only after the indexes are loaded and while the
    ''' form is not closing. It recomputes every control whose check SQL mentions this box, then
    ''' moves focus on. Each such SQL may hold placeholders of the form [%name]; each one is
    ''' replaced with the current text of the text box or combo box of that name before the query
    ''' runs.
    ''' </summary>
    Public Sub OnTextBoxKeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim ReturnValue As Object = Nothing
        Dim tbx = CType(sender, System.Windows.Forms.TextBox)

        ' Filterung der Eingabe: Datawedge sendet scanned Code gefolgt vom ENTER Taste -> TAB anfügen. 
        If Not (tbx.Text = String.Empty) And me_closing = False And _Indexe_Loaded = True Then
            If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
                Try
                    ' ermittle die ControlID des betreffenden Controls
                    Dim intCTRL_ID As Integer? = VWPM_CONTROL_INDEXTableAdapter.cmdGetControlID(CURRENT_ProfilGUID, tbx.Name)

                    ' The name is matched anywhere in the SQL text, so any row that mentions it,
                    ' even as part of a longer name, is selected. Quotes in the name are doubled
                    ' for the literal.
                    Dim strMethod As String = String.Format("select NAME,CONNECTION_ID,SQL_UEBERPRUEFUNG FROM TBPM_PROFILE_CONTROLS " &
                        "WHERE PROFIL_ID = {0} AND " &
                        "SQL_UEBERPRUEFUNG LIKE '%{1}%'", CURRENT_ProfilGUID, tbx.Name.Replace("'", "''"))

                    Dim awResultTable As DataTable = ClassDatabase.Return_Datatable(strMethod)

                    ' In each row, NAME is the target control, CONNECTION_ID picks the connection
                    ' and SQL_UEBERPRUEFUNG is the query. Rows with a null connection or query are
                    ' skipped, and an error in one row is logged without stopping the others.
                    If Not IsNothing(awResultTable) AndAlso awResultTable.Rows.Count > 0 Then
                        For Each resRow As DataRow In awResultTable.Rows

                            Try
                                ' ermittle Zielfeld
                                Dim strZielFeld As String = resRow(0).ToString()

                                ' ermittle Method
                                If Not (IsDBNull(resRow(1)) Or IsDBNull(resRow(2))) Then
                                    Dim strCurrentMethod As Object = resRow(2)

                                    ' RegEx für muster []
                                    Dim strRegEx As String = "\[%{1}[a-zA-Z0-9\!\$\&\/\(\)\=\?\,\.\-\;\:_öÖüÜäÄ\#\'\+\*\~\{\}\@\€\<\>\ ]+]{1}"

                                    ' The pattern matches "[%" followed by one or more of the
                                    ' listed letters, digits, umlauts, spaces and punctuation
                                    ' marks, then "]".
                                    Dim re As New System.Text.RegularExpressions.Regex(strRegEx)
                                    ' find in method for values of controls
                                    Dim matches As System.Text.RegularExpressions.MatchCollection = re.Matches(CStr(strCurrentMethod))
                                    For Each element As System.Text.RegularExpressions.Match In matches
                                        Try
                                            If Not LogErrorsOnly Then ClassLogger.Add($" >> element in RegeX: {element.Value}")
                                            ' take the value and inject the actual value of the control
                                            Dim strControlName As String = element.Value.Substring(2, element.Value.Length - 3)

                                            ' determine Control type and get value
                                            If strControlName.Contains("txt") Then
                                                ' Names containing "txt" are tested first, so a name
                                                ' holding both "txt" and "cmb" is read as a text
                                                ' box. A name holding neither keeps ReturnValue as
                                                ' the previous placeholder set it. A name not found
                                                ' on pnldesigner makes the .Text access throw, and
                                                ' that placeholder's error is logged.
                                                Dim crlTxbx = CType(pnldesigner.Controls(strControlName), System.Windows.Forms.TextBox)
                                                ReturnValue = crlTxbx.Text
                                            ElseIf strControlName.Contains("cmb") Then
                                                Dim crlCmb = CType(pnldesigner.Controls(strControlName), System.Windows.Forms.ComboBox)
                                                ReturnValue = crlCmb.Text
                                            End If

                                            ' inject Value into SQL
                                            strCurrentMethod = strCurrentMethod.ToString().Replace(element.Value, CStr(ReturnValue)?.Replace("'", "''"))
                                        Catch ex As Exception
                                            ClassLogger.Add("Unexpected Error in Checking control values for Variable SQL Result - ERROR: " & ex.Message, True)
                                        End Try
                                    Next

                                    ' ermittle Resultat
                                    Dim awDTResults As DataTable = ClassDatabase.Return_Datatable_CS(CStr(strCurrentMethod), CInt(resRow(1)))
                                    ' Only the first result row counts: its first column is
                                    ' written to the target control and the loop ends. A DBNull
                                    ' value is not Nothing, so it is written as its empty text.
                                    ' Zero rows write "NO RESULT".
                                    If awDTResults.Rows.Count >= 1 Then
                                        For Each erow As DataRow In awDTResults.Rows
                                            Dim result As Object = erow(0)
                                            If Not IsNothing(result) Then
                                                ' Ergebniswert in das Zielfeld übernehmen
                                                pnldesigner.Controls(strZielFeld).Text = result.ToString()
                                                Exit For
                                            Else
                                                pnldesigner.Controls(strZielFeld).Text = "RESULT = NOTHING"
                                                Exit For
                                            End If
                                        Next
                                    Else
                                        pnldesigner.Controls(strZielFeld).Text = "NO RESULT"
                                    End If
                                End If
                            Catch ex As Exception
                                ClassLogger.Add("Unexpected Error in Display SQL result for control: " & resRow(0).ToString() & " - ERROR: " & ex.Message, True)
                            End Try
                        Next
                    End If
                Catch ex As Exception
                    ClassLogger.Add("Unexpected Error in Eventhandler Variable SQL Result - ERROR: " & ex.Message, True)
                End Try

                ' wenn letzte Control > Abschlag dialog zeigen
                If tbx.Name = last_control.Name Then
                    ' The box is compared with last_control by name. The last input added ends the
                    ' entry through Abschluss, and any other box sends TAB. This runs even when a
                    ' lookup above failed.
                    Abschluss()
                Else
                    SendKeys.Send("{TAB}")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' When a grid row is validated, every control whose check SQL mentions the grid's name is
    ''' recomputed, with the row's first cell as the value.
    ''' </summary>
    Public Sub onDGVRowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        Dim dgv = CType(sender, System.Windows.Forms.DataGridView)

        Try
            ' ermittle die ControlID des betreffenden Controls
            Dim intCTRL_ID As Integer? = VWPM_CONTROL_INDEXTableAdapter.cmdGetControlID(CURRENT_ProfilGUID, dgv.Name)

            Dim strMethod As String = String.Format("select NAME,CONNECTION_ID,SQL_UEBERPRUEFUNG FROM TBPM_PROFILE_CONTROLS " &
                "WHERE PROFIL_ID = {0} AND " &
                "SQL_UEBERPRUEFUNG LIKE '%{1}%'", CURRENT_ProfilGUID, dgv.Name.Replace("'", "''"))

            Dim awResultTable As DataTable = ClassDatabase.Return_Datatable(strMethod)

            If Not IsNothing(awResultTable) AndAlso awResultTable.Rows.Count > 0 Then
                For Each resRow As DataRow In awResultTable.Rows

                    Try
                        ' ermittle Zielfeld
                        Dim strZielFeld As String = resRow(0).ToString()

                        ' ermittle Method
                        If Not (IsDBNull(resRow(1)) Or IsDBNull(resRow(2))) Then
                            Dim strCurrentMethod As Object = resRow(2)

                            Dim strRow2 As String
                            ' The grid's name itself, not a [%name] placeholder, is replaced by
                            ' the first cell's text with quotes doubled. A cell whose Value is
                            ' Nothing throws here, and the error is logged for that target only.
                            strRow2 = dgv.Rows(e.RowIndex).Cells(0).Value.ToString()
                            strCurrentMethod = strCurrentMethod.ToString().Replace(dgv.Name, strRow2.Replace("'", "''"))

                            ' ermittle Resultat
                            Dim awDTResults As DataTable = ClassDatabase.Return_Datatable_CS(CStr(strCurrentMethod), CInt(resRow(1)))
                            ' The same result rule as in OnTextBoxKeyUp applies: the first column
                            ' of the first row is written, or "NO RESULT" when no row is returned.
                            If awDTResults.Rows.Count >= 1 Then
                                For Each erow As DataRow In awDTResults.Rows
                                    Dim result As Object = erow(0)
                                    If Not IsNothing(result) Then
                                        ' Ergebniswert in das Zielfeld übernehmen
                                        pnldesigner.Controls(strZielFeld).Text = result.ToString()
                                        Exit For
                                    Else
                                        pnldesigner.Controls(strZielFeld).Text = "RESULT = NOTHING"
                                        Exit For
                                    End If
                                Next
                            Else
                                pnldesigner.Controls(strZielFeld).Text = "NO RESULT"
                            End If
                        End If
                    Catch ex As Exception
                        ClassLogger.Add("Unexpected Error in Display SQL result for control: " & resRow(0).ToString() & " - ERROR: " & ex.Message, True)
                    End Try
                Next
            End If
        Catch ex As Exception
            ClassLogger.Add("Unexpected Error in Eventhandler Variable SQL Result - ERROR: " & ex.Message, True)
        End Try
    End Sub

    ''' <summary>
    ''' Moves focus on after a real selection once the indexes are loaded. The -1 index set while
    ''' clearing is ignored, and on the last control nothing happens.
    ''' </summary>
    Public Sub OnCmbselectedIndex(ByVal sender As Object, ByVal e As EventArgs)
        Dim cmb = CType(sender, System.Windows.Forms.ComboBox)
        ' Filterung der Eingabe: Datawedge sendet scanned Code gefolgt vom ENTER Taste -> TAB anfügen. 
        If Not (cmb.SelectedIndex = -1) And _Indexe_Loaded = True Then
            If cmb.Name = last_control.Name Then
            Else
                SendKeys.Send("{TAB}")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the picked date in ValueDTP and tabs on, except on the last control. Before
    ''' _Indexe_Loaded is True, value changes are neither stored nor acted on.
    ''' </summary>
    Public Sub OnDTPValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim dtp0 = CType(sender, System.Windows.Forms.DateTimePicker)
        If _Indexe_Loaded = True Then
            ValueDTP = dtp0.Value
            If dtp0.Name = last_control.Name Then
            Else
                SendKeys.Send("{TAB}")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Decides whether a control's text passes its configured existence check. The decision comes
    ''' from the first VWPM_CONTROL_INDEX row that matches the current profile and the control's
    ''' name.
    ''' </summary>
    Private Function CheckValueExists(ByVal control As System.Windows.Forms.Control)
        Dim CheckValueExists_ As Object = Nothing
        Try
            Dim awResultTable As DataTable = BrilaZo.VWPM_CONTROL_INDEX
            For Each awRow As DataRow In awResultTable.Rows
                If CBool(awRow("PROFIL_ID") = CURRENT_ProfilGUID And awRow("CTRL_NAME") = control.Name) Then
                    Dim strMethod As Object = awRow("SQL_UEBERPRUEFUNG")
                    ' Check if a Method is configured
                    If IsDBNull(strMethod) Then
                        ' A null check SQL counts as passing.
                        If Not LogErrorsOnly Then ClassLogger.Add($" >> SQL Check is not configured!")
                        CheckValueExists_ = True
                        Exit For
                    ElseIf strMethod.ToString().Length > 0 AndAlso awRow("INDEX_NAME") <> "DD PM-ONLY FOR DISPLAY" Then
                        ' The check runs only for non-empty SQL on an index other than "DD PM-ONLY
                        ' FOR DISPLAY". It passes "@Eingabe" as the placeholder for the control's
                        ' text, together with TYP and the connection string for CONNECTION_ID.
                        Dim connectionString As String = CStr(GetConnectionString(CInt(awRow("CONNECTION_ID"))))
                        If allgFunk.checkValue_Exists(CStr(awRow("SQL_UEBERPRUEFUNG")), "@Eingabe", control.Text, CStr(awRow("TYP")), connectionString, CURRENT_ProfilGUID) = True Then
                            CheckValueExists_ = True
                            Exit For
                        Else
                            ' On failure the message is saved in My.Settings.errormessage, where
                            ' it outlasts this call, and False is returned.
                            My.Settings.errormessage = "Der eingegebene Wert '" & control.Text & "' existiert nicht in der Datenbank!"
                            My.Settings.Save()
                            CheckValueExists_ = False
                            Exit For
                        End If
                    Else
                        ' An empty check SQL or a display-only index passes without a query.
                        CheckValueExists_ = True
                        Exit For
                    End If
                End If
            Next
        Catch ex As Exception
            ClassLogger.Add("Unvorhergesehener Fehler bei CheckValueExists:" & ex.Message, True)
            ' Any exception counts as a failure. If no row matches at all, the initial Nothing is
            ' returned.
            CheckValueExists_ = False
        End Try

        Return CheckValueExists_
    End Function

#End Region
End Class
End Namespace
