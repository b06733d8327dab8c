' Drives the validation of one profile's queued documents. The load handler points every table
' adapter at MyConnectionString, reads the profile flags, builds the input panel from the
' profile's control rows and then takes the first document. Each document is claimed with
' CmdSETWORK, looked up in the DMS session, shown, and its inputs are prefilled from its index
' values. Saving runs Check_UpdateIndexe, which writes every changed input (plain, vector or log
' index), then Final_Indexing; only when both report no failure is the file marked edited,
' released, optionally moved, and the next one loaded. Skip, delete and closing also release or
' drop the claim, and the shared CURRENT_DOC_ID and CURRENT_FILE track the document in work
' throughout.
Namespace CALDATOR
''' <summary>
''' Validates the queued documents of the current profile (CURRENT_ProfilGUID): one document at a
''' time is taken from TBPM_PROFILE_FILES, its index values are entered in the form built from the
''' profile's controls and written to the DMS.
''' </summary>
Partial Public Class frmValidator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Created once in the load handler and used for the session lookup, GetTypeOfIndex,
    ''' SetfinalIndex and RunIndexing. If its creation fails it stays Nothing, and each later use
    ''' throws into the Catch of the calling method.
    ''' </summary>
    Private _windreamPM As ClassPMWindream
    ''' <summary>
    ''' Gives Save_and_Next its Move2Folder call and btnDelete_Click its Delete_File call.
    ''' </summary>
    Private allgFunk As New ClassAllgemeineFunktionen
    ''' <summary>
    ''' The document being validated, taken from the DMS session by its file path.
    ''' </summary>
    Public aktivesDokument As WINDREAMLib.WMObject
    ''' <summary>
    ''' The last error Check_UpdateIndexe found; shown to the user when saving is refused.
    ''' </summary>
    Public errmessage As String = ""
    ''' <summary>
    ''' Reason for the last failed DMS write. ClassPMWindream sets it as frmValidator.idxerr_message;
    ''' Shared, so that name reaches the same field whichever instance is shown.
    ''' </summary>
    Public Shared idxerr_message As String = ""
    ' The profile's vector index (PM_VEKTOR_INDEX) and log index (LOG_INDEX); "" when not set.
    Private PROFIL_VEKTORINDEX As String = ""
    ''' <summary>
    ''' When not "", every changed plain index written from a textbox, combobox, date picker or
    ''' checkbox also appends a Return_LOGString entry to this index through Indexiere_VektorfeldPM.
    ''' </summary>
    Private PROFIL_LOGINDEX As String = ""
    ''' <summary>
    ''' Chooses between the two next-file queries in Load_Next_Document; stays False when
    ''' cmdSortMode returns no value.
    ''' </summary>
    Private PROFIL_SORT_NEWEST As Boolean = False
    ''' <summary>
    ''' Only together with a non-empty PROFIL_FINALTEXT does this replace the completion question in
    ''' Abschluss.
    ''' </summary>
    Private PROFIL_FINAL As Boolean = False
    Private PROFIL_FINALTEXT As String = ""
    ''' <summary>
    ''' A non-empty folder makes Save_and_Next move the file after it has been marked done and
    ''' released.
    ''' </summary>
    Private PROFIL_MOVE2FOLDER As String = ""
    ' Separator of the parts of a vector entry (TBPM_KONFIGURATION.VEKTOR_DELIMITER).
    Private Delimiter As String = ";"
    ' The first input that takes focus and the last one, after which Enter/Tab leads to Abschluss.
    Private first_control As Control
    Private last_control As Control
    ''' <summary>
    ''' Set True at the start of FormClosing and back to False in the load handler.
    ''' </summary>
    Private me_closing As Boolean = False
    ' False while the form is built or filled, so the input handlers send no keys.
    Private _Indexe_Loaded As Boolean = False
    Private ValueDTP As Date

#Region "Form"

    ''' <summary>
    ''' The order matters: adapters get their connection before any fill, profile data and the DMS
    ''' object exist before the panel is built, and Next_Document comes last because it needs both
    ''' the built inputs and the DMS object.
    ''' </summary>
    Private Sub frmValidator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        me_closing = False
        _Indexe_Loaded = False
        ' Reset so a reopened form starts without a claimed document; the empty path is also what
        ' the first next-file query receives as the current file.
        CURRENT_DOC_ID = 0
        CURRENT_FILE = ""
        Try
            ' Every adapter used on this form is pointed at the connection string loaded from the
            ' user config, before any Fill or command below runs.
            Me.VWPM_PROFILE_USERTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_CONNECTIONTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_CONTROL_TABLETableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_FILES_USER_NOT_INDEXEDTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_KONFIGURATIONTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_PROFILE_CONTROLSTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_PROFILE_FILESTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_PROFILE_FINAL_INDEXINGTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_PROFILETableAdapter.Connection.ConnectionString = MyConnectionString
            Me.VWPM_CONTROL_INDEXTableAdapter.Connection.ConnectionString = MyConnectionString

            ' Title and description are bound to VWPM_PROFILE_USER.
            Me.VWPM_PROFILE_USERTableAdapter.FillByPROFIL_ID(Me.BrilaZo.VWPM_PROFILE_USER, Environment.UserName, CURRENT_ProfilGUID)
            ' The rows come back filtered by the Windows user name and the profile GUID; with no
            ' row the PROFIL_ fields keep their defaults and btnDelete keeps its designer
            ' visibility.
            Me.Text = "Validator - " & CURRENT_ProfilName
            If Me.BrilaZo.VWPM_PROFILE_USER.Rows.Count > 0 Then
                Dim row As DataRow = Me.BrilaZo.VWPM_PROFILE_USER.Rows(0)
                PROFIL_VEKTORINDEX = row.Item("PM_VEKTOR_INDEX").ToString
                PROFIL_LOGINDEX = row.Item("LOG_INDEX").ToString
                ' A DBNull in FINAL_PROFILE or RIGHT_FILE_DELETE makes CBool throw, which skips
                ' everything left in this Try, including the sort mode, the delimiter and the
                ' connection list.
                PROFIL_FINAL = CBool(row.Item("FINAL_PROFILE"))
                PROFIL_FINALTEXT = row.Item("FINAL_TEXT").ToString
                PROFIL_MOVE2FOLDER = row.Item("MOVE2Folder").ToString
                btnDelete.Visible = CBool(row.Item("RIGHT_FILE_DELETE"))
            End If
            Dim sortMode As Boolean? = Me.TBPM_PROFILETableAdapter.cmdSortMode(CURRENT_ProfilGUID)
            ' A null sort mode counts as False, so the oldest-first query is used.
            PROFIL_SORT_NEWEST = sortMode.HasValue AndAlso sortMode.Value
            Dim vDelimiter As String = Me.TBPM_KONFIGURATIONTableAdapter.cmdGetDelimiter()
            ' The configured delimiter is taken only when it has text, so a missing or empty value
            ' keeps ";".
            If Not String.IsNullOrEmpty(vDelimiter) Then Delimiter = vDelimiter
            ' The connection list is needed by GetConnectionString to tell Oracle connections from
            ' the others.
            Me.TBPM_CONNECTIONTableAdapter.Fill(Me.BrilaZo.TBPM_CONNECTION)
        Catch ex As Exception
            ClassLogger.Add("Fehler bei Laden der Profildaten (Validator): " & ex.Message, True)
            MsgBox("Fehler bei Laden der Profildaten: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
        End Try

        Try
            ' A failure only shows a message; the load goes on, and the later document lookup then
            ' throws and is handled in Load_Next_Document.
            _windreamPM = New ClassPMWindream
        Catch ex As Exception
            MsgBox("Fehler bei Initialisieren von windream: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
        End Try

        ' Built before the first document is loaded, because Load_Index_Values finds each input in
        ' pnldesigner by its CTRL_NAME.
        Controls_laden()

        Try
            If Not My.Settings.frmValidatorPosition.IsEmpty Then
                ' Both coordinates must be positive, so a saved location at or beyond the top or
                ' left screen edge is ignored and the designer location stays.
                If My.Settings.frmValidatorPosition.X > 0 And My.Settings.frmValidatorPosition.Y > 0 Then Me.Location = My.Settings.frmValidatorPosition
            End If
            If Not My.Settings.frmValidatorSize.IsEmpty Then
                ' An empty saved size keeps the designer size.
                Me.Size = My.Settings.frmValidatorSize
            End If
            ' The splitter distance is kept in X of the Point setting.
            If My.Settings.frmValidator_Splitter.X > 0 Then
                SplitContainer1.SplitterDistance = My.Settings.frmValidator_Splitter.X
            End If
        Catch ex As Exception
            ClassLogger.Add("Error in Load FormLayout: " + ex.Message, True)
        End Try

        ' When no file is queued this shows the message and closes the form right from the load
        ' handler.
        Next_Document()
    End Sub

    ''' <summary>
    ''' The file in work is released, then size, position and splitter are kept in My.Settings.
    ''' </summary>
    Private Sub frmValidator_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Set before anything else so the flag is already True while the claim is released.
        me_closing = True
        Try
            ' The claim is released only when a document is held; CmdSETWORK(False, Nothing, id)
            ' clears the in-work mark the same way Save and Skip do.
            If CURRENT_DOC_ID > 0 Then
                Me.TBPM_PROFILE_FILESTableAdapter.CmdSETWORK(False, Nothing, CURRENT_DOC_ID)
            End If
            CURRENT_DOC_ID = 0
            CURRENT_FILE = ""
        Catch ex As Exception
            ClassLogger.Add("Fehler bei Freigabe der Datei (IN_WORK): " & ex.Message, True)
        End Try
        Try
            My.Settings.frmValidatorSize = Me.Size
            My.Settings.frmValidatorPosition = Me.Location
            ' The Point setting stores the splitter distance in X with Y fixed at 0, matching how
            ' the load handler reads it.
            My.Settings.frmValidator_Splitter = New Point(SplitContainer1.SplitterDistance, 0)
            My.Settings.Save()
        Catch ex As Exception
            ClassLogger.Add("Error in Save FormLayout: " + ex.Message, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the input form from the profile's VWPM_CONTROL_INDEX rows.
    ''' </summary>
    Private Sub Controls_laden()
        Try
            ' Cleared first so a rebuild does not stack new inputs on top of old ones.
            pnldesigner.Controls.Clear()
            first_control = Nothing
            last_control = Nothing
            ' This filled table is also what Load_Index_Values and Check_UpdateIndexe walk, so it
            ' decides both what the form shows and what gets written.
            Me.VWPM_CONTROL_INDEXTableAdapter.FillByPROFIL_ID(Me.BrilaZo.VWPM_CONTROL_INDEX, CURRENT_ProfilGUID)
            For Each c As DataRow In Me.BrilaZo.VWPM_CONTROL_INDEX.Rows
                ' These conversions run for every row, labels included; a DBNull throws, and as
                ' the Catch encloses the whole loop, the remaining rows build no input.
                Dim read_only As Boolean = CBool(c.Item("READ_ONLY"))
                Dim loadindex As Boolean = CBool(c.Item("LOAD_IDX_VALUE"))
                ' A CTRL_TYPE not listed here creates nothing, and its row is later ignored
                ' because no panel control carries its name.
                Select Case c.Item("CTRL_TYPE")
                    Case "LBL"
                        add_label(c.Item("GUID"), c.Item("CTRL_NAME"), c.Item("CTRL_TEXT"), c.Item("X_LOC"), c.Item("Y_LOC"))
                    Case "TXT"
                        add_textbox(c.Item("GUID"), c.Item("CTRL_NAME"), c.Item("X_LOC"), c.Item("Y_LOC"), c.Item("WIDTH"), c.Item("HEIGHT"), read_only, loadindex)
                    Case "CMB"
                        add_Combobox(c.Item("GUID"), c.Item("CTRL_NAME"), c.Item("X_LOC"), c.Item("Y_LOC"), c.Item("WIDTH"), c.Item("HEIGHT"), read_only, loadindex, c.Item("CHOICE_LIST").ToString)
                    Case "DTP"
                        add_DTP(c.Item("GUID"), c.Item("CTRL_NAME"), c.Item("X_LOC"), c.Item("Y_LOC"), c.Item("WIDTH"), c.Item("HEIGHT"), read_only, loadindex)
                    Case "DGV"
                        add_DGV(c.Item("GUID"), c.Item("CTRL_NAME"), c.Item("HEIGHT"), c.Item("WIDTH"), c.Item("X_LOC"), c.Item("Y_LOC"), read_only, loadindex)
                    Case "CHK"
                        add_Checkbox(c.Item("GUID"), c.Item("CTRL_NAME"), c.Item("CTRL_TEXT"), c.Item("X_LOC"), c.Item("Y_LOC"), read_only, loadindex)
                    Case "TABLE"
                        ' TABLE rows get no LOAD_IDX_VALUE argument; Load_Index_Values still reads
                        ' the flag from the row itself.
                        add_TABLE(c.Item("GUID"), c.Item("CTRL_NAME"), c.Item("X_LOC"), c.Item("Y_LOC"), c.Item("WIDTH"), c.Item("HEIGHT"), read_only)
                End Select
            Next
        Catch ex As Exception
            ClassLogger.Add("Fehler bei Controls_laden (Validator): " & ex.Message, True)
            MsgBox("Fehler bei Controls_laden: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
        End Try
    End Sub

    ''' <summary>
    ''' Brings the validator to the front, e.g. after an outside viewer took the focus.
    ''' </summary>
    Private Sub set_foreground()
        Try
            ' BringToFront reorders the window; Activate additionally gives it the input focus.
            Me.BringToFront()
            Me.Activate()
        Catch ex As Exception
            ClassLogger.Add("Fehler bei set_foreground: " & ex.Message, True)
        End Try
    End Sub

#End Region

#Region "Dokument"

    ''' <summary>
    ''' Loads the next document; when none is left the user is told so and the form closes.
    ''' </summary>
    Private Sub Next_Document()
        ' Any False, whether no file is left or loading failed, ends in the same message and
        ' closes the form.
        If Load_Next_Document() = False Then
            MsgBox("Für dieses Profil liegen keine weiteren Dateien vor!", MsgBoxStyle.Information, "Profil: " & CURRENT_ProfilName)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Takes the next queued file of the profile that this user has not skipped and nobody works
    ''' on, marks it in work and shows it. False when no file is left.
    ''' </summary>
    Private Function Load_Next_Document() As Boolean
        ' Stays False on every early return; only the end of a successful load sets it True.
        _Indexe_Loaded = False
        Try
            Dim nextGUID As Object
            ' Both queries get the profile GUID, the path of the file just handled and the user
            ' name, so on the first call the path is "".
            If PROFIL_SORT_NEWEST Then
                nextGUID = Me.TBPM_PROFILE_FILESTableAdapter.cmdgetNextFile_GUID_Newest(CURRENT_ProfilGUID, CURRENT_FILE, Environment.UserName)
            Else
                nextGUID = Me.TBPM_PROFILE_FILESTableAdapter.cmdGetNextFile_GUID(CURRENT_ProfilGUID, CURRENT_FILE, Environment.UserName)
            End If
            ' Nothing means the query found no row. A DBNull result is not Nothing, reaches CInt,
            ' throws and ends in the Catch, which also returns False.
            If nextGUID Is Nothing Then
                ' Clearing the id makes FormClosing, Save and the buttons treat the form as
                ' holding no document.
                CURRENT_DOC_ID = 0
                CURRENT_FILE = ""
                aktivesDokument = Nothing
                Return False
            End If
            CURRENT_DOC_ID = CInt(nextGUID)
            ' A missing path becomes "", which Show_Document and the file menu treat as nothing to
            ' open.
            CURRENT_FILE = If(Me.TBPM_PROFILE_FILESTableAdapter.CmdGetFilePath_2_GUID(CURRENT_DOC_ID), "")
            ' Counted before this file is marked in work, so it includes the current one.
            tstrlbl_Info.Text = "Anzahl Dateien: " & Me.TBPM_PROFILE_FILESTableAdapter.cmdGet_Anzahl(CURRENT_ProfilGUID).ToString
            tsslblDocID.Text = "Document-ID: " & CURRENT_DOC_ID
            ' The file is claimed for this user only after the labels are set. If any command in
            ' this block throws, False makes Next_Document report that no files are left and close
            ' the form.
            Me.TBPM_PROFILE_FILESTableAdapter.CmdSETWORK(True, Environment.UserName, CURRENT_DOC_ID)
            If Not LogErrorsOnly Then ClassLogger.Add(" >> Validator: Datei '" & CURRENT_FILE & "' (ID " & CURRENT_DOC_ID & ") geladen", False)
        Catch ex As Exception
            ClassLogger.Add("Fehler bei Laden der nächsten Datei: " & ex.Message, True)
            MsgBox("Fehler bei Laden der nächsten Datei: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
            Return False
        End Try

        txtDateipfad.Text = CURRENT_FILE
        ' Emptied first, so after a failed DMS lookup it shows nothing instead of the previous
        ' document's value.
        txtErstellt.Text = ""
        Try
            ' The DMS object is looked up by the file path as a document entity; all index reads
            ' and writes of this form go through it.
            aktivesDokument = _windreamPM.oSession.GetWMObjectByPath(WINDREAMLib.WMEntity.WMEntityDocument, CURRENT_FILE)
            Windream_get_Doc_info()
        Catch ex As Exception
            ' The file is still shown and the function still returns True, but Load_Index_Values
            ' then exits at once and saving fails when it touches the missing object.
            aktivesDokument = Nothing
            ClassLogger.Add("Fehler bei Laden des Dokuments aus windream: " & ex.Message, True)
            MsgBox("Das Dokument '" & CURRENT_FILE & "' konnte nicht aus windream geladen werden: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
        End Try

        ' Show, clear and prefill run in this order so the prefill is not wiped by the clearing,
        ' and the load flag is raised only after all three.
        Show_Document()
        Clear_all_Input()
        Load_Index_Values()
        _Indexe_Loaded = True
        Return True
    End Function

    ''' <summary>
    ''' Shows the current file in the PDF viewer panel when the internal viewer is chosen.
    ''' </summary>
    Private Sub Show_Document()
        Try
            ' Any other viewer setting leaves the panel as it is; nothing is loaded here.
            If vpdfviewer = "internal" Then
                pnlpdf.Dock = DockStyle.Fill
                pnlpdf.Visible = True
                pnlpdf.BringToFront()
                ' Only an existing .pdf is loaded; anything else closes the viewer, so the
                ' previous document is not left on screen.
                If CURRENT_FILE.ToLower.EndsWith(".pdf") And IO.File.Exists(CURRENT_FILE) Then
                    PdfViewer1.LoadDocument(CURRENT_FILE)
                Else
                    PdfViewer1.CloseDocument()
                End If
            End If
        Catch ex As Exception
            ClassLogger.Add("Fehler bei Anzeige des Dokuments: " & ex.Message, True)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the inputs whose row has LOAD_IDX_VALUE with the document's current index values.
    ''' </summary>
    Private Sub Load_Index_Values()
        If aktivesDokument Is Nothing Then Exit Sub
        ' Each row has its own Try, so one bad value is logged and the other inputs are still
        ' filled.
        For Each row As DataRow In Me.BrilaZo.VWPM_CONTROL_INDEX.Rows
            Try
                ' Labels and rows without LOAD_IDX_VALUE are skipped before any index is read.
                If row.Item("CTRL_TYPE") = "LBL" OrElse CBool(row.Item("LOAD_IDX_VALUE")) = False Then Continue For
                Dim idx_name As String = row.Item("INDEX_NAME").ToString
                ' The lookup by name returns Nothing when no panel control carries that name, and
                ' such rows are skipped.
                Dim ctrl As Control = pnldesigner.Controls(row.Item("CTRL_NAME").ToString)
                If idx_name = "" Or ctrl Is Nothing Then Continue For
                Dim value As Object
                ' "[%VKT" names are read from the profile vector rather than from an index of that
                ' name.
                If idx_name.StartsWith("[%VKT") Then
                    value = ReturnVektor_IndexValue(idx_name)
                Else
                    value = aktivesDokument.GetVariableValue(idx_name)
                End If
                If value Is Nothing Then Continue For
                If TypeOf ctrl Is DataGridView Then
                    Dim dgv As DataGridView = CType(ctrl, DataGridView)
                    ' A single value is wrapped in an array so the grid code handles scalars and
                    ' multi-value fields the same way; Nothing entries add no row.
                    Dim values As Object() = If(TypeOf value Is Object(), CType(value, Object()), New Object() {value})
                    For Each v As Object In values
                        If v Is Nothing Then Continue For
                        ' TABLE rows are stored with their cells joined by Delimiter.
                        If row.Item("CTRL_TYPE") = "TABLE" Then
                            ' For example, with Delimiter ";" the entry "A;B;C" becomes one grid
                            ' row with the cells A, B and C.
                            dgv.Rows.Add(Split(v.ToString, Delimiter))
                        Else
                            dgv.Rows.Add(v.ToString)
                        End If
                    Next
                    ' Grids are done here, so the scalar handling below never sees them.
                    Continue For
                End If
                If TypeOf value Is Object() Then
                    ' An empty multi-value field leaves the input as cleared; otherwise only its
                    ' first element is shown.
                    If CType(value, Object()).Length = 0 Then Continue For
                    value = CType(value, Object())(0)
                End If
                If TypeOf ctrl Is ComboBox Then
                    Dim cmb As ComboBox = CType(ctrl, ComboBox)
                    ' FindStringExact gives -1 when the text is not in the list, which leaves the
                    ' combobox with no selection.
                    cmb.SelectedIndex = cmb.FindStringExact(value.ToString)
                ElseIf TypeOf ctrl Is DateTimePicker Then
                    ' An empty value keeps the picker's current date; text CDate cannot read
                    ' throws and is logged for this row only.
                    If value.ToString <> "" Then CType(ctrl, DateTimePicker).Value = CDate(value)
                ElseIf TypeOf ctrl Is CheckBox Then
                    ' CBool accepts "True"/"False" and numbers; other text throws and is logged
                    ' for this row only.
                    If value.ToString <> "" Then CType(ctrl, CheckBox).Checked = CBool(value)
                Else
                    ctrl.Text = value.ToString
                End If
            Catch ex As Exception
                ClassLogger.Add("Fehler bei Laden des Indexwertes für Control '" & row.Item("CTRL_NAME").ToString & "': " & ex.Message, True)
            End Try
        Next
    End Sub

#End Region

#Region "Buttons"

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Save_and_Next()
    End Sub

    ''' <summary>
    ''' What follows Enter/Tab on the last input: a completion dialog, leading to the save.
    ''' </summary>
    Private Sub Abschluss()
        Dim text As String = "Wollen Sie die Validierung abschließen und das nächste Dokument laden?"
        ' The profile's own text is used only when the profile is marked final and the text is not
        ' empty.
        If PROFIL_FINAL And PROFIL_FINALTEXT <> "" Then text = PROFIL_FINALTEXT
        If MsgBox(text, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Abschluss:") = MsgBoxResult.Yes Then
            Save_and_Next()
        End If
    End Sub

    ''' <summary>
    ''' Writes the inputs (Check_UpdateIndexe). On an error its message is shown and the document
    ''' stays; otherwise the final indices are written, the file is marked done, released and moved
    ''' when the profile names a folder, and the next document is loaded.
    ''' </summary>
    Private Sub Save_and_Next()
        ' Without a claimed document there is nothing to write.
        If CURRENT_DOC_ID = 0 Then Exit Sub
        ' Cleared so a message shown below belongs to this run only.
        errmessage = ""
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Check_UpdateIndexe writes each control as it goes, so on a failure the inputs
            ' written before it stay in the DMS, while the file stays claimed and is neither
            ' marked nor moved.
            If Check_UpdateIndexe() = True Then
                Me.Cursor = Cursors.Default
                ' errmessage is "" when Check_UpdateIndexe returned True from one of its Catch
                ' blocks, which already showed their own message, so nothing is shown twice.
                If errmessage <> "" Then MsgBox(errmessage, MsgBoxStyle.Exclamation, "Achtung:")
                Exit Sub
            End If
            ' Runs only after every input passed; an exception thrown inside it, such as from its
            ' Fill, lands in the Catch below.
            If Final_Indexing() = True Then
                Me.Cursor = Cursors.Default
                ' Both True paths of Final_Indexing fill errmessage, so the message is never empty
                ' here.
                MsgBox(errmessage, MsgBoxStyle.Exclamation, "Achtung:")
                Exit Sub
            End If
            ' The file is marked edited before the claim is released.
            Me.TBPM_PROFILE_FILESTableAdapter.CmdSetEdit(CURRENT_DOC_ID)
            Me.TBPM_PROFILE_FILESTableAdapter.CmdSETWORK(False, Nothing, CURRENT_DOC_ID)
            If PROFIL_MOVE2FOLDER <> "" Then
                ' The viewer is closed first so the file being moved is no longer loaded in it.
                If vpdfviewer = "internal" Then PdfViewer1.CloseDocument()
                ' A non-empty result is taken as the error text; the validation itself already
                ' counts as saved, so the next document still follows.
                Dim result As String = allgFunk.Move2Folder(CURRENT_FILE, PROFIL_MOVE2FOLDER, CURRENT_ProfilGUID)
                If result <> "" Then MsgBox("Die Datei konnte nicht verschoben werden: " & vbNewLine & result, MsgBoxStyle.Exclamation, "Achtung:")
            End If
            ' Logged whatever LogErrorsOnly says, unlike the load message.
            ClassLogger.Add(" >> Validator: Datei '" & CURRENT_FILE & "' validiert", False)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ClassLogger.Add("Fehler bei Validierung speichern: " & ex.Message, True)
            MsgBox("Fehler bei Validierung speichern: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
            ' The document stays; inputs already written before the exception remain in the DMS.
            Exit Sub
        End Try
        Me.Cursor = Cursors.Default
        ' CURRENT_FILE still holds the path just saved, which is what the next-file query
        ' receives.
        Next_Document()
    End Sub

    ''' <summary>
    ''' The file is recorded as skipped by this user, released, and the next document loaded.
    ''' </summary>
    Private Sub btnNavigatornext_Click(sender As Object, e As EventArgs) Handles btnNavigatornext.Click
        If CURRENT_DOC_ID = 0 Then Exit Sub
        Try
            ' The row is stored per user, profile and path; the claim is then released so other
            ' users can still take the file.
            Me.TBPM_FILES_USER_NOT_INDEXEDTableAdapter.Insert(Environment.UserName, CURRENT_ProfilGUID, CURRENT_FILE)
            Me.TBPM_PROFILE_FILESTableAdapter.CmdSETWORK(False, Nothing, CURRENT_DOC_ID)
        Catch ex As Exception
            ClassLogger.Add("Fehler bei Datei überspringen: " & ex.Message, True)
            MsgBox("Fehler bei Datei überspringen: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
            ' When recording the skip fails, the document stays claimed and loaded.
            Exit Sub
        End Try
        Next_Document()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If CURRENT_DOC_ID = 0 Then Exit Sub
        If MsgBox("Wollen Sie die Datei '" & CURRENT_FILE & "' wirklich löschen?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Bestätigung:") <> MsgBoxResult.Yes Then Exit Sub
        Try
            ' The viewer is closed first so the file is no longer loaded in it when it is deleted.
            If vpdfviewer = "internal" Then PdfViewer1.CloseDocument()
            ' The queue row is deleted only after the file itself is gone; a False leaves both
            ' file and row and shows nothing here.
            If allgFunk.Delete_File(CURRENT_FILE) = True Then
                Me.TBPM_PROFILE_FILESTableAdapter.CmdDelete(CURRENT_DOC_ID)
                ' With the id at 0, a failure while loading the next file leaves no claim for
                ' FormClosing to release on the deleted row.
                CURRENT_DOC_ID = 0
            Else
                Exit Sub
            End If
        Catch ex As Exception
            ClassLogger.Add("Fehler bei Löschen der Datei: " & ex.Message, True)
            MsgBox("Fehler bei Löschen der Datei: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
            Exit Sub
        End Try
        Next_Document()
    End Sub

    Private Sub DateiÖffnenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DateiÖffnenToolStripMenuItem.Click
        Try
            ' Process.Start with a file path opens it in the program registered for its type.
            If CURRENT_FILE <> "" Then Process.Start(CURRENT_FILE)
        Catch ex As Exception
            MsgBox("Die Datei konnte nicht geöffnet werden: " & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, "Datei öffnen:")
        End Try
    End Sub

    Private Sub DateieigenschaftenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DateieigenschaftenToolStripMenuItem.Click
        Try
            If CURRENT_FILE = "" Then Exit Sub
            ' Properties are read when the box is built, so a file that no longer exists throws on
            ' Length and lands in the Catch.
            Dim info As New IO.FileInfo(CURRENT_FILE)
            MsgBox("Datei: " & info.Name & vbNewLine &
                   "Speicherort: " & info.DirectoryName & vbNewLine &
                   "Größe: " & info.Length.ToString("N0") & " Bytes" & vbNewLine &
                   "Erstellt: " & info.CreationTime.ToString & vbNewLine &
                   "Geändert: " & info.LastWriteTime.ToString & vbNewLine &
                   "DMS erstellt: " & txtErstellt.Text, MsgBoxStyle.Information, "Dateieigenschaften:")
        Catch ex As Exception
            MsgBox("Die Dateieigenschaften konnten nicht gelesen werden: " & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, "Dateieigenschaften:")
        End Try
    End Sub

#End Region

#Region "Indexierung"

    ''' <summary>
    ''' Writes the profile's final indices (TBPM_PROFILE_FINAL_INDEXING): a fixed value (the tokens
    ''' vUserName and vDate stand for the user and today), a "[%VKT" entry of the profile vector,
    ''' or, for "SQL-Command", the first cell of its SQL run on its connection. A Boolean index is
    ''' set through SetfinalIndex. True when a write failed (errmessage tells which).
    ''' </summary>
    Private Function Final_Indexing() As Boolean
        ' Filtered by the profile name, not its GUID.
        Me.TBPM_PROFILE_FINAL_INDEXINGTableAdapter.Fill(Me.BrilaZo.TBPM_PROFILE_FINAL_INDEXING, CURRENT_ProfilName)
        For Each row As DataRow In Me.BrilaZo.TBPM_PROFILE_FINAL_INDEXING.Rows
            Dim indexname As String = row.Item("INDEXNAME").ToString
            Dim value As String = row.Item("VALUE").ToString
            ' Three VALUE tokens are replaced before writing; "vDate" uses the short date format
            ' of the current culture, and any other text is written unchanged.
            If value = "SQL-Command" Then
                value = Final_SQL_Value(row.Item("SQL_COMMAND").ToString, CInt(row.Item("CONNECTION_ID")))
            ElseIf value = "vUserName" Then
                value = Environment.UserName
            ElseIf value = "vDate" Then
                value = Now.ToShortDateString
            End If
            If Not LogErrorsOnly Then ClassLogger.Add(" >> Finaler Index '" & indexname & "' = '" & value & "'", False)
            ' Cleared per row so an error text always belongs to the index just written.
            idxerr_message = ""
            ' Three paths: "[%VKT" names add a profile vector entry, Boolean indices go through
            ' SetfinalIndex, whose result is not checked, and all others through Indexiere_File; a
            ' value CBool cannot read throws up to Save_and_Next.
            If indexname.StartsWith("[%VKT") Then
                ' Indexiere_VektorfeldPM returns True on failure, so True here means the vector
                ' entry was not written.
                If Indexiere_VektorfeldPM(Return_PM_VEKTOR(value, indexname), PROFIL_VEKTORINDEX) = True Then
                    errmessage = "Fehler beim finalen Indexieren VEKTOR '" & indexname & "' - ERROR: " & idxerr_message
                    Return True
                End If
            ElseIf _windreamPM.GetTypeOfIndex(indexname) = 4 Then
                ' 4 = Boolean; the profile stores "1"/"0" (or "True"/"False").
                _windreamPM.SetfinalIndex(aktivesDokument, indexname, CBool(value))
            ElseIf Indexiere_File(aktivesDokument, indexname, New String() {value}) = False Then
                ' Indexiere_File returns False on failure, the opposite sense, and the loop stops
                ' at the first failed index.
                errmessage = "Fehler beim finalen Indexieren '" & indexname & "' - ERROR: " & idxerr_message
                Return True
            End If
        Next
        ' Reached only when every row was written or skipped.
        Return False
    End Function

    ''' <summary>
    ''' Runs a final-index SQL on its connection and returns the first cell ("" when none).
    ''' [%name] placeholders take the text of the input of that name, else the document's value of
    ''' the index of that name.
    ''' </summary>
    Private Function Final_SQL_Value(ByVal sql As String, ByVal connection_id As Integer) As String
        ' Matches "[%", one or more of the listed characters, then "]"; a name containing "[" or
        ' "]" is not matched and stays in the SQL.
        Dim re As New System.Text.RegularExpressions.Regex("\[%{1}[a-zA-Z0-9\!\$\&\/\(\)\=\?\,\.\-\;\:_öÖüÜäÄ\#\'\+\*\~\{\}\@\€\<\>\ ]+]{1}")
        For Each element As System.Text.RegularExpressions.Match In re.Matches(sql)
            ' Strips "[%" and "]": "[%Kunde]" has length 8, so Substring(2, 5) gives "Kunde".
            Dim name As String = element.Value.Substring(2, element.Value.Length - 3)
            Dim replacement As String
            ' Input names are looked up first, so an input and an index with the same name resolve
            ' to the input's text.
            If pnldesigner.Controls.ContainsKey(name) Then
                replacement = pnldesigner.Controls(name).Text
            Else
                replacement = CStr(aktivesDokument.GetVariableValue(name))
            End If
            ' All occurrences of the placeholder are replaced, and single quotes are doubled so
            ' the value stays inside a quoted SQL literal; "O'Neil" becomes "O''Neil", and a
            ' missing value becomes "".
            sql = sql.Replace(element.Value, If(replacement, "").Replace("'", "''"))
        Next
        ' The query runs on the connection given by the row's CONNECTION_ID, not on
        ' MyConnectionString.
        Dim dt As DataTable = ClassDatabase.Return_Datatable_CS(sql, connection_id)
        ' No table, no row or a DBNull first cell all give "", which is then written as the index
        ' value.
        If dt Is Nothing OrElse dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0).Item(0)) Then Return ""
        Return dt.Rows(0).Item(0).ToString
    End Function

    ''' <summary>
    ''' Writes values into the index Indexname of the document (ClassPMWindream.RunIndexing).
    ''' True on success; on failure idxerr_message tells why.
    ''' </summary>
    Private Function Indexiere_File(ByVal oDocument As WINDREAMLib.WMObject, ByVal Indexname As String, ByVal aValues() As Object) As Boolean
        ' Cleared so that a message ClassPMWindream sets during RunIndexing is the one kept; the
        ' Catch falls back to the exception text only when none was set.
        idxerr_message = ""
        Try
            ' One index name with all its values goes in a single call, so a multi-value field is
            ' written as a whole.
            Dim result = _windreamPM.RunIndexing(oDocument, New String() {Indexname}, aValues)
            ' A Nothing result counts as failure; anything else is read as a Boolean.
            If result Is Nothing Then Return False
            Return CBool(result)
        Catch ex As Exception
            ClassLogger.Add("Fehler bei Indexiere_File: " & ex.Message, True)
            If idxerr_message = "" Then idxerr_message = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds an entry to the vector index VektorIndex of the document, keeping its entries.
    ''' Returns True on FAILURE (the callers test it that way), False on success.
    ''' </summary>
    Private Function Indexiere_VektorfeldPM(ByVal Eintrag As String, ByVal VektorIndex As String) As Boolean
        idxerr_message = ""
        Try
            ' Without a vector index no entry can be stored, which counts as a failure.
            If VektorIndex = "" Then
                idxerr_message = "Für das Profil ist kein Vektor-Index hinterlegt!"
                Return True
            End If
            Dim entries As New List(Of Object)
            Dim current As Object = aktivesDokument.GetVariableValue(VektorIndex)
            ' Existing entries are kept as text; for example, a current value of {"a", "b"} plus
            ' the entry "c" is written as {"a", "b", "c"}, while a single non-empty scalar is kept
            ' as one entry.
            If TypeOf current Is Object() Then
                For Each entry As Object In CType(current, Object())
                    If entry IsNot Nothing Then entries.Add(entry.ToString)
                Next
            ElseIf current IsNot Nothing AndAlso current.ToString <> "" Then
                entries.Add(current.ToString)
            End If
            entries.Add(Eintrag)
            ' Not turns the success result of Indexiere_File into this function's
            ' failure-means-True result.
            Return Not Indexiere_File(aktivesDokument, VektorIndex, entries.ToArray)
        Catch ex As Exception
            ClassLogger.Add("Fehler bei Indexiere_VektorfeldPM: " & ex.Message, True)
            If idxerr_message = "" Then idxerr_message = ex.Message
            Return True
        End Try
    End Function

    ''' <summary>
    ''' The profile vector entry for a "[%VKT" input: profile, name and value joined by Delimiter,
    ''' so ReturnVektor_IndexValue finds the value as part 2 where part 1 is the name.
    ''' </summary>
    Private Function Return_PM_VEKTOR(ByVal value As String, ByVal VKTBezeichner As String) As String
        ' For example, profile "Eingang", name "[%VKTStatus", value "ok" and Delimiter ";" give
        ' "Eingang;Status;ok".
        Return CURRENT_ProfilName & Delimiter & VKTBezeichner.Replace("[%VKT", "") & Delimiter & value
    End Function

    ''' <summary>
    ''' The log index entry for a changed index: time, user, index, old and new value joined by
    ''' Delimiter.
    ''' </summary>
    Private Function Return_LOGString(ByVal newValue As String, ByVal oldValue As String, ByVal Indexname As String) As String
        ' Note the argument order: the new value comes first as a parameter, but the old value is
        ' written before it; index "Status" from "A" to "B" gives "<time>;<user>;Status;A;B".
        Return String.Join(Delimiter, New String() {Now.ToString, Environment.UserName, Indexname, oldValue, newValue})
    End Function

    ''' <summary>
    ''' True when the control holds no input.
    ''' </summary>
    Private Function Check_Missing(ByVal ctrl As Control, ByVal kind As String) As Boolean
        ' Whitespace-only text counts as missing.
        Return ctrl.Text.Trim = ""
    End Function

    ''' <summary>
    ''' The connection string of TBPM_CONNECTION row id, prefixed %OR for Oracle and %MS otherwise,
    ''' as checkValue_Exists reads it; "" when there is none.
    ''' </summary>
    Private Function GetConnectionString(ByVal id As Integer)
        Dim conn As String = ClassDatabase.Get_ConnectionString(id)
        If conn = "" Then Return ""
        ' The provider is taken from the connection list filled at load; unless exactly one row
        ' with "Oracle" is found, the string gets the %MS prefix.
        Dim rows() As DataRow = Me.BrilaZo.TBPM_CONNECTION.Select("GUID = " & id)
        If rows.Length = 1 AndAlso rows(0).Item("SQL_PROVIDER").ToString = "Oracle" Then Return "%OR" & conn
        Return "%MS" & conn
    End Function

    ' Überprüft vor Update die Indexe auf Format bzw. Eingabe
    Public Function Check_UpdateIndexe()
        ' These buffers live for one call and are shared by every control of their kind; each
        ' write resizes to one element before filling it.
        Dim txtValues() As String = Nothing
        Dim cmbValues() As String = Nothing
        Dim dateValues() As Object = Nothing
        Dim chkVektorValue As String = Nothing
        Dim chkValues() As String = Nothing
        Dim vec_array() As String = Nothing
        Dim strWD_VEC_VAL As String = Nothing

        Try
            ' The same rows Controls_laden built the panel from.
            Dim idxtbl As DataTable = BrilaZo.VWPM_CONTROL_INDEX
            Dim BOOLvalidationError As Boolean = False

            ' Each control is compared with every row, so writes follow the order of the panel's
            ' controls, and a control with no matching row is passed over.
            For Each ctrl As Control In pnldesigner.Controls
                Dim CTRLidxName As String = ""
                ' Go thru all DataSet-Entrys
                For Each row As DataRow In idxtbl.Rows
                    ' search index for selected Control
                    If row("CTRL_TYPE") = "LBL" Then
                        Continue For
                    End If

                    ' These conversions run for every non-label row of every control, even rows
                    ' for other controls; a DBNull in any of them throws into the outer Catch.
                    Dim idx_name As String = CStr(row("INDEX_NAME"))
                    Dim validation As Boolean = CBool(row("VALIDATION"))
                    Dim readonly1 As Boolean = CBool(row("READ_ONLY"))
                    Dim ctrl_typ As String = CStr(row("CTRL_TYPE"))
                    Dim guid As String = CStr(row("GUID"))
                    ' A row applies only to the control of its name; read-only inputs are still
                    ' processed when they have an SQL_UEBERPRUEFUNG, and rows for "DD PM-ONLY FOR
                    ' DISPLAY" are never written.
                    Dim ctrl_name As Object = row("CTRL_NAME")

                    ' Find own control
                    If (row("CTRL_NAME") = ctrl.Name) And
                        (Not readonly1 Or row("SQL_UEBERPRUEFUNG").ToString <> "") And
                        idx_name <> "DD PM-ONLY FOR DISPLAY" Then
                        If Not LogErrorsOnly Then ClassLogger.Add(" >> Indexierung für Control (" & guid & ") '" & ctrl_name & "' gestartet. Indexname '" & idx_name & "'", False)

                        ' An empty index name only logs; it sets no error and writes nothing.
                        If idx_name = "" Then
                            ClassLogger.Add(" >> Indexname is unexpected empty.", False)
                        Else
                            ' The full type name is compared exactly, so a control derived from
                            ' one of these types matches no branch and is skipped.
                            Dim ctrlType As String = ctrl.GetType().ToString()
                            ' Validate all Data Types
                            If ctrlType = "System.Windows.Forms.TextBox" Then
                                Try
                                    If Check_Missing(ctrl, "txt") = True And validation Then
                                        BOOLvalidationError = True
                                        errmessage = "Missing input in textbox '" & ctrl.Name & "'"
                                        ' Nothing in this function resets the red color once the
                                        ' field is filled.
                                        ctrl.BackColor = Color.Red
                                        ' Exit For only leaves the loop over index rows. The
                                        ' outer loop still visits and writes the remaining
                                        ' controls, and a later failure overwrites errmessage,
                                        ' so it holds the last error found.
                                        Exit For
                                    End If
                                    ' From here on CTRLidxName holds the input text, later
                                    ' replaced by the vector or log entry before writing.
                                    CTRLidxName = ctrl.Text

                                    Dim txtWDValue As Object
                                    If idx_name.StartsWith("[%VKT") Then
                                        txtWDValue = ReturnVektor_IndexValue(idx_name)
                                    Else
                                        txtWDValue = aktivesDokument.GetVariableValue(idx_name)
                                        If Not IsNothing(txtWDValue) Then
                                            ' Only an Object() prints as "System.Object[]".
                                            ' Multi-value fields arrive that way, and other
                                            ' array types would not take this branch.
                                            If txtWDValue.ToString() = "System.Object[]" Then
                                                Dim wdValues As Array = CType(txtWDValue, Array)
                                                If wdValues.Length = 1 Then
                                                    txtWDValue = wdValues.GetValue(0)
                                                Else
                                                    ClassLogger.Add(" >> Vectorfield " & idx_name & "' contains more then one value - First value will be used", False)
                                                    txtWDValue = wdValues.GetValue(0)
                                                End If
                                            End If
                                        Else
                                            ' A missing DMS value compares as "", so an empty
                                            ' textbox matching an empty field writes nothing.
                                            txtWDValue = ""
                                        End If
                                    End If

                                    ' Only a changed value is written; for example, a field "4711"
                                    ' and a textbox "4711" cause no DMS call.
                                    If IsNothing(txtWDValue) OrElse txtWDValue <> CTRLidxName Then
                                        If idx_name.StartsWith("[%VKT") Then
                                            CTRLidxName = CStr(Return_PM_VEKTOR(CTRLidxName, idx_name))
                                            ' Indexiere_VektorfeldPM signals failure by
                                            ' returning True, the opposite of Indexiere_File,
                                            ' which returns False on failure. Keep this
                                            ' inversion in mind when touching either check.
                                            If Indexiere_VektorfeldPM(CTRLidxName, CStr(PROFIL_VEKTORINDEX)) = True Then
                                                BOOLvalidationError = True
                                                errmessage = "Fehler beim Indexieren Textbox als VEKTOR - ERROR: " & idxerr_message
                                                Exit For
                                            End If
                                        Else
                                            ' Array.Resize on a Nothing array creates a one-element
                                            ' array.
                                            Array.Resize(txtValues, 1)
                                            ' The one-element buffer carries the text as the only
                                            ' value of the index.
                                            txtValues(0) = CTRLidxName
                                            If Indexiere_File(aktivesDokument, idx_name, txtValues) = False Then
                                                BOOLvalidationError = True
                                                errmessage = "Fehler beim Indexieren Textbox - ERROR: " & idxerr_message
                                                Exit For
                                            End If
                                            If PROFIL_LOGINDEX <> "" Then
                                                CTRLidxName = CStr(Return_LOGString(CTRLidxName, CStr(txtWDValue), idx_name))
                                                ' The result of the log write is not checked, so a
                                                ' failed log entry does not stop the save.
                                                Indexiere_VektorfeldPM(CTRLidxName, CStr(PROFIL_LOGINDEX))
                                            End If
                                        End If
                                    End If
                                Catch ex As Exception
                                    Dim st As New StackTrace(ex, True)
                                    MsgBox("Unvorhergesehener Fehler in Check_UpdateIndexe TextBox: " & vbCrLf & ex.Message & vbCrLf & "Line: " & st.GetFrame(0).GetFileLineNumber().ToString(), MsgBoxStyle.Critical, "Error:")
                                    ClassLogger.Add("Unvorhergesehener Fehler in Check_UpdateIndexe:" & ex.Message & " - Line: " & st.GetFrame(0).GetFileLineNumber().ToString(), True)
                                    ' Returning here skips all remaining controls; as the message
                                    ' is already shown, errmessage may stay "".
                                    Return True
                                End Try
                            ElseIf ctrlType = "System.Windows.Forms.ComboBox" Then
                                Dim cList As ComboBox = CType(ctrl, ComboBox)
                                ' A mandatory combobox needs a selection from its list; free text
                                ' with no selected index counts as missing.
                                If cList.SelectedIndex = -1 And validation Then
                                    BOOLvalidationError = True
                                    errmessage = "Please Choose an entry out of ComboBox '" & cList.Name & "'"
                                    Exit For
                                End If
                                ' With no selection on an optional combobox nothing is written, so
                                ' an existing index value is kept.
                                If cList.SelectedIndex <> -1 Then
                                    CTRLidxName = cList.Text

                                    Dim cmbWDValue As String
                                    If idx_name.StartsWith("[%VKT") Then
                                        cmbWDValue = CStr(ReturnVektor_IndexValue(idx_name))
                                    Else
                                        cmbWDValue = CStr(aktivesDokument.GetVariableValue(idx_name))
                                    End If

                                    ' The selected text is compared with the stored text; an equal
                                    ' value writes nothing.
                                    If cmbWDValue <> CTRLidxName Then
                                        If idx_name.StartsWith("[%VKT") Then
                                            CTRLidxName = CStr(Return_PM_VEKTOR(CTRLidxName, idx_name))
                                            If Indexiere_VektorfeldPM(CTRLidxName, CStr(PROFIL_VEKTORINDEX)) = True Then
                                                BOOLvalidationError = True
                                                errmessage = "Fehler beim Indexieren Combobox als VEKTOR - ERROR: " & idxerr_message
                                                Exit For
                                            End If
                                        Else
                                            Array.Resize(cmbValues, 1)
                                            cmbValues(0) = CTRLidxName
                                            If Indexiere_File(aktivesDokument, idx_name, cmbValues) = False Then
                                                ' The list is dropped down to point the user at the
                                                ' combobox that failed.
                                                cList.DroppedDown = True
                                                BOOLvalidationError = True
                                                errmessage = "Fehler beim Indexieren Combobox - ERROR: " & idxerr_message
                                                Exit For
                                            End If
                                            If PROFIL_LOGINDEX <> "" Then
                                                ' The old value logged is the text read from the DMS
                                                ' before writing.
                                                CTRLidxName = CStr(Return_LOGString(CTRLidxName, cmbWDValue, idx_name))
                                                Indexiere_VektorfeldPM(CTRLidxName, CStr(PROFIL_LOGINDEX))
                                            End If
                                        End If
                                    End If
                                End If
                            ElseIf ctrlType = "System.Windows.Forms.DateTimePicker" Then
                                Dim cDatePicker As DateTimePicker = CType(ctrl, DateTimePicker)
                                If validation And cDatePicker.Value.ToString() = String.Empty Then
                                    BOOLvalidationError = True
                                    errmessage = "Please Choose DateValue for field'" & cDatePicker.Name & "'"
                                    Exit For
                                End If
                                If cDatePicker.Value.ToString() <> "01.01.0001 00:00:00" Then
                                    CTRLidxName = CStr(cDatePicker.Value)

                                    Dim dateWDValue As String
                                    If idx_name.StartsWith("[%VKT") Then
                                        dateWDValue = CStr(ReturnVektor_IndexValue(idx_name))
                                    Else
                                        dateWDValue = CStr(aktivesDokument.GetVariableValue(idx_name))
                                    End If

                                    ' A missing DMS value compares as the text of 1 January 1900,
                                    ' so an input of that same date writes nothing.
                                    If IsNothing(dateWDValue) Then dateWDValue = CStr(CDate("01.01.1900"))

                                    If dateWDValue <> CTRLidxName Then
                                        If idx_name.StartsWith("[%VKT") Then
                                            CTRLidxName = CStr(Return_PM_VEKTOR(CTRLidxName, idx_name))
                                            If Indexiere_VektorfeldPM(CTRLidxName, CStr(PROFIL_VEKTORINDEX)) = True Then
                                                BOOLvalidationError = True
                                                errmessage = "Fehler beim Indexieren DatePicker als VEKTOR - ERROR: " & idxerr_message
                                                Exit For
                                            End If
                                        Else
                                            Array.Resize(dateValues, 1)
                                            ' Converted back to a Date so the index gets a date
                                            ' value, not its text.
                                            dateValues(0) = CDate(CTRLidxName)
                                            If Indexiere_File(aktivesDokument, idx_name, dateValues) = False Then
                                                BOOLvalidationError = True
                                                errmessage = "Fehler beim Indexieren DatePicker- ERROR: " & idxerr_message
                                                Exit For
                                            End If
                                            If PROFIL_LOGINDEX <> "" Then
                                                CTRLidxName = CStr(Return_LOGString(CTRLidxName, dateWDValue, idx_name))
                                                Indexiere_VektorfeldPM(CTRLidxName, CStr(PROFIL_LOGINDEX))
                                            End If
                                        End If
                                    Else
                                        ' Equal values only log, and only when LogErrorsOnly is
                                        ' off.
                                        If Not LogErrorsOnly Then ClassLogger.Add(" >> Value WD ('" & dateWDValue & "') = Input-value ('" & CTRLidxName & "')", False)
                                    End If
                                Else
                                    If Not LogErrorsOnly Then ClassLogger.Add(" >> DateValue is 01.01.0001 00:00:00", False)
                                End If
                            ElseIf ctrlType = "System.Windows.Forms.CheckBox" Then
                                Dim cBoolBox As CheckBox = CType(ctrl, CheckBox)
                                ' "True" or "False"; the write below uses "1"/"0" instead.
                                CTRLidxName = cBoolBox.Checked.ToString()

                                Dim chkOldValue As Boolean
                                If idx_name.StartsWith("[%VKT") Then
                                    chkVektorValue = CStr(ReturnVektor_IndexValue(idx_name))
                                    ' An empty vector value counts as unchecked.
                                    If String.IsNullOrEmpty(chkVektorValue) Then
                                        chkOldValue = False
                                    Else
                                        chkOldValue = CBool(chkVektorValue)
                                    End If
                                Else
                                    Dim chkWDValue As Object = aktivesDokument.GetVariableValue(idx_name)
                                    If IsNothing(chkWDValue) Then
                                        ' A missing DMS value counts as unchecked, so an unchecked
                                        ' box on such a document writes nothing.
                                        chkOldValue = False
                                    Else
                                        Dim chkFirstValue As Object
                                        If chkWDValue.ToString() = "System.Object[]" Then
                                            Dim wdValues As Array = CType(chkWDValue, Array)
                                            If wdValues.Length = 1 Then
                                                chkFirstValue = wdValues.GetValue(0)
                                            Else
                                                ClassLogger.Add(" >> Vectorfield " & idx_name & "' contains more then one value - First value will be used", False)
                                                chkFirstValue = wdValues.GetValue(0)
                                            End If
                                        Else
                                            chkFirstValue = chkWDValue
                                        End If
                                        ' Accepts booleans, "True"/"False" and numeric values.
                                        ' Any other text throws and ends in the outer Catch.
                                        chkOldValue = CBool(chkFirstValue)
                                    End If
                                End If

                                ' Only a change in the checked state is written.
                                If chkOldValue <> cBoolBox.Checked Then
                                    Array.Resize(chkValues, 1)
                                    If cBoolBox.Checked Then
                                        chkValues(0) = "1"
                                    Else
                                        chkValues(0) = "0"
                                    End If

                                    If idx_name.StartsWith("[%VKT") Then
                                        ' The vector entry stores "True"/"False", not the "1"/"0"
                                        ' the plain index gets.
                                        CTRLidxName = CStr(Return_PM_VEKTOR(cBoolBox.Checked.ToString(), idx_name))
                                        If Indexiere_VektorfeldPM(CTRLidxName, CStr(PROFIL_VEKTORINDEX)) = True Then
                                            BOOLvalidationError = True
                                            errmessage = "Fehler beim Indexieren Checkbox als VEKTOR - ERROR: " & idxerr_message
                                            Exit For
                                        End If
                                    Else
                                        If Indexiere_File(aktivesDokument, idx_name, chkValues) = False Then
                                            BOOLvalidationError = True
                                            errmessage = "Fehler beim Indexieren Checkbox - ERROR: " & idxerr_message
                                            Exit For
                                        End If
                                        If PROFIL_LOGINDEX <> "" Then
                                            ' The old value passed here is chkOldValue, read
                                            ' from the field above, as "True"/"False". The
                                            ' new value is "1"/"0" turned back into
                                            ' "True"/"False" by CBool.
                                            CTRLidxName = CStr(Return_LOGString(CBool(chkValues(0)).ToString(), chkOldValue.ToString(), idx_name))
                                            Indexiere_VektorfeldPM(CTRLidxName, CStr(PROFIL_LOGINDEX))
                                        End If
                                    End If
                                End If
                            ElseIf ctrlType = "System.Windows.Forms.DataGridView" Then
                                Dim dvContent As DataGridView = CType(ctrl, DataGridView)
                                ' check missing
                                Dim results As Integer = 0
                                For Each dvRow As DataGridViewRow In dvContent.Rows
                                    ' Rows whose first cell is Nothing, such as an empty line for
                                    ' adding new rows, are not counted and not written.
                                    If dvRow.Cells(0).Value IsNot Nothing Then results += 1
                                Next
                                ' Mandatory grids need at least one row with a non-Nothing first
                                ' cell.
                                If validation And results = 0 Then
                                    BOOLvalidationError = True
                                    errmessage = "Missing input in vectorfield'" & dvContent.Name & "'"
                                    Exit For
                                End If
                                ' An optional grid with no counted rows writes nothing, so the
                                ' field keeps its stored values.
                                If results > 0 Then
                                    Dim index As Integer = 0
                                    For Each dvRow As DataGridViewRow In dvContent.Rows
                                        ' Vectorfield Subtable
                                        If ctrl_typ = "TABLE" Then
                                            If dvRow.Cells(0).Value IsNot Nothing Then
                                                ' Resizing to index + 1 from index 0 trims anything
                                                ' left from an earlier grid. After the loop the
                                                ' array holds exactly one entry per row whose first
                                                ' cell is not Nothing.
                                                Array.Resize(vec_array, index + 1)
                                                For col_index As Integer = 0 To dvRow.Cells.Count - 1
                                                    If col_index = 0 Then
                                                        ' The cells of one row are joined by Delimiter;
                                                        ' cells "A", "B", "C" with ";" give "A;B;C", and a
                                                        ' Nothing cell leaves an empty part, as in "A;;C".
                                                        strWD_VEC_VAL = CStr(dvRow.Cells(col_index).Value)
                                                    Else
                                                        strWD_VEC_VAL = CStr((strWD_VEC_VAL & Delimiter) & dvRow.Cells(col_index).Value)
                                                    End If
                                                Next
                                                vec_array(index) = strWD_VEC_VAL
                                                index += 1
                                            End If
                                        Else
                                            If dvRow.Cells(0).Value IsNot Nothing Then
                                                Array.Resize(vec_array, index + 1)
                                                ' Plain grids store only the text of the first cell
                                                ' of each counted row.
                                                vec_array(index) = dvRow.Cells(0).Value.ToString()
                                                index += 1
                                            End If
                                        End If
                                    Next
                                    ' Update in Windream
                                    If Indexiere_File(aktivesDokument, idx_name, vec_array) = False Then
                                        BOOLvalidationError = True
                                        errmessage = "Fehler beim Indexieren Vektorfeld - ERROR: " & idxerr_message
                                        Exit For
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next
            Next
            ' True means at least one control failed validation or indexing; False means every
            ' matched control passed or needed no write. The caller gets it boxed as Object.
            Return BOOLvalidationError
        Catch ex As Exception
            ' StackTrace is built from the exception so the line of the failing statement can be
            ' shown and logged.
            Dim st As New StackTrace(ex, True)
            ' Reached for errors outside the textbox branch. As there, the message is shown
            ' and logged, and True is returned.
            MsgBox("Unvorhergesehener Fehler in Check_UpdateIndexe: " & vbCrLf & ex.Message & vbCrLf & "Line: " & st.GetFrame(0).GetFileLineNumber().ToString(), MsgBoxStyle.Critical, "Error:")
            ClassLogger.Add("Unvorhergesehener Fehler in Check_UpdateIndexe:" & ex.Message & " - Line: " & st.GetFrame(0).GetFileLineNumber().ToString(), True)
            ' The caller treats this like a failed check: nothing further is written and the
            ' document stays.
            Return True
        End Try
    End Function

#End Region

End Class
End Namespace
