' Drives a profile-maintenance form. Load points every table adapter at MyConnectionString, fills
' the lookup tables, starts the DMS wrapper _windreamPM and then lists profiles, object types and
' indices. Shown sets formloaded, so handlers that fire during load skip work that needs the DMS
' or a shown form. The BrilaZo DataSet is the shared state: its profile, user, configuration and
' log tables are bound to grids and text boxes through binding sources. Each save writes every
' binding back before EndEdit and updates the database only when GetChanges finds rows. Users are
' assigned to profiles by dragging a user ID from one grid onto another, which inserts through
' TBPROFILE_USERTableAdapter and refills the list.
Namespace CALDATOR
Partial Public Class frmProfileDesigner
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the profile drop-down from a fresh fill of TBPM_PROFILE, one item per row's NAME in
    ''' table order. cmbProfiles_DropDownItemClicked depends on that order when it maps a clicked
    ''' name back to a row. An error is shown in a message box and leaves the list with whatever
    ''' items were added before it.
    ''' </summary>
    Private Sub LoadProfilesInCombobox()

        Try
            ' Cleared first so repeated calls do not duplicate entries.
            cmbProfiles.DropDownItems.Clear()

            Me.TBPM_PROFILETableAdapter.Fill(Me.BrilaZo.TBPM_PROFILE)
            If Me.BrilaZo.TBPM_PROFILE.Rows.Count > 0 Then
                Dim iCounter As Integer = 0
                For Each ROW As DataRow In Me.BrilaZo.TBPM_PROFILE.Rows
                    cmbProfiles.DropDownItems.Add(ROW.Item("NAME"))
                    iCounter = iCounter + 1
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden der Profile in Auswahlliste:")
        End Try
    End Sub
    Private Sub frmFormDesigner_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set to False before any fill, so PositionChanged and SelectionChanged, which the fills
        ' below can raise, skip Indexe_eintragen, Refresh_Final_indexe and user loading until
        ' Shown sets it to True.
        formloaded = False
        Try

            ''Sichern der Verbindung für die Tabelladapter aus Windream-Connection
            Me.TBPM_KONFIGURATIONTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_PROFILETableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_TYPETableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_USERTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPROFILE_USERTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_PROFILE_FINAL_INDEXINGTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_ERROR_LOGTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_PROFILE_CONTROLSTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_PROFILE_FILESTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_CONNECTIONTableAdapter.Connection.ConnectionString = MyConnectionString
            ' TBPM_CONNECTION is filled only here; Refresh_Profildaten does not reload it.
            Me.TBPM_CONNECTIONTableAdapter.Fill(Me.BrilaZo.TBPM_CONNECTION)
            ' Shares the Try with the connection setup, so a failure in any connection assignment
            ' skips all lookup fills and goes straight to the message box.
            Refresh_Profildaten()
        Catch ex As Exception
            MsgBox("Fehler bei Laden der Wertehilfen und Konfig-Daten: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
        End Try

        ' A separate Try, so a DMS failure still lets the profile list, object types and indices
        ' be attempted below; the calls that use _windreamPM catch and report their own errors.
        Try

            _windreamPM = New ClassPMWindream
            _windreamPM.Init()
        Catch ex As Exception
            MsgBox("Fehler bei Initialisieren von windream: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")

        End Try
        ' Order matters: object types are listed before Indexe_eintragen, which reads
        ' cmbObjekttypen.Text and returns at once when it is empty.
        LoadProfilesInCombobox()
        ObjekttypenEintragen()
        Indexe_eintragen()
    End Sub

    ''' <summary>
    ''' Refills both index combo boxes with the indices of the object type in cmbObjekttypen,
    ''' keeping only the two type codes in the Select below. Each list starts with an empty entry.
    ''' Afterwards each box reselects the item that matches its text exactly. Returns at once,
    ''' leaving both lists untouched, when no object type is chosen.
    ''' </summary>
    Public Sub Indexe_eintragen()
        If Me.cmbObjekttypen.Text = "" Then
            Exit Sub
        End If
        Try

            PM_VEKTOR_INDEXComboBox.Items.Clear()
            cmbLOGIndex.Items.Clear()

            'Nur Zeichen- und Text-Indexe übernehmen:
            Dim indexlist() As String = _windreamPM.GetIndicesByObjecttype(Me.cmbObjekttypen.Text)
            ' The empty first entry gives the user a way to choose no index.
            PM_VEKTOR_INDEXComboBox.Items.Add("")
            cmbLOGIndex.Items.Add("")
            If indexlist IsNot Nothing Then
                For Each index As String In indexlist
                    Dim bisAdd As Boolean = False
                    ' Each index costs one type lookup through _windreamPM; indices of any other
                    ' type are dropped from both lists.
                    Select Case Me._windreamPM.GetTypeOfIndex(index)
                        Case 4097 'WMIX_Character
                            bisAdd = True
                        Case 36865 'WMIX_Text
                            bisAdd = True
                        Case Else
                            bisAdd = False
                    End Select
                    If bisAdd = True Then
                        PM_VEKTOR_INDEXComboBox.Items.Add(index)
                        cmbLOGIndex.Items.Add(index)
                    End If
                Next
            End If
            ' Example: if the text names an index that landed at item 3, after the empty entry and
            ' two others, SelectedIndex becomes 3; if it is no longer listed, FindStringExact
            ' gives -1 and the selection is cleared.
            If PM_VEKTOR_INDEXComboBox.Text <> "" Then
                PM_VEKTOR_INDEXComboBox.SelectedIndex = PM_VEKTOR_INDEXComboBox.FindStringExact(PM_VEKTOR_INDEXComboBox.Text)
            Else
                PM_VEKTOR_INDEXComboBox.SelectedIndex = -1
            End If
            If Me.cmbLOGIndex.Text <> "" Then
                Me.cmbLOGIndex.SelectedIndex = Me.cmbLOGIndex.FindStringExact(Me.cmbLOGIndex.Text)
            Else
                Me.cmbLOGIndex.SelectedIndex = -1
            End If

        Catch ex As Exception
            MsgBox("Fehler bei Indexe_eintragen: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
            ' On failure both selections are cleared, so neither box points into a half-built
            ' list.
            PM_VEKTOR_INDEXComboBox.SelectedIndex = -1
            Me.cmbLOGIndex.SelectedIndex = -1
        End Try

    End Sub

    ''' <summary>
    ''' Reloads the profile, type, configuration and user tables of BrilaZo from the database.
    ''' Errors are shown in a message box.
    ''' </summary>
    Public Sub Refresh_Profildaten()
        Try
            ' A position change during the profiles' fill refills the final indices; Mono's fill of those checks the
            ' whole DataSet's constraints, the half-filled profiles too (NullReferenceException): checked once, after.
            Me.BrilaZo.EnforceConstraints = False
            Me.TBPM_PROFILETableAdapter.Fill(Me.BrilaZo.TBPM_PROFILE)
            Me.TBPM_TYPETableAdapter.Fill(Me.BrilaZo.TBPM_TYPE)
            Me.TBPM_KONFIGURATIONTableAdapter.Fill(Me.BrilaZo.TBPM_KONFIGURATION)
            Me.TBPM_USERTableAdapter.Fill(Me.BrilaZo.TBPM_USER)
            ' If any fill above throws, this line is skipped and EnforceConstraints stays False
            ' after the message box.
            Me.BrilaZo.EnforceConstraints = True
        Catch ex As Exception
            MsgBox("Fehler bei Refresh_Profildaten: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
        End Try


    End Sub

    ''' <summary>
    ''' Lists the name of each object type that _windreamPM returns and leaves the box empty when it
    ''' returns Nothing. Any exception is reported as a failed server connection, whatever its
    ''' cause.
    ''' </summary>
    Private Sub ObjekttypenEintragen()
        ' Objekttypen übernehmen:
        Me.cmbObjekttypen.Items.Clear()
        Try
            Dim Objects As WINDREAMLib.WMObjects = _windreamPM.GetObjecttypesAsObjects()
            If Objects Is Nothing Then
                Exit Sub
            End If

            ' Alle Einträge (Objekttypen) übernehmen
            For Each element As Object In Objects
                ' element is typed Object, so aName is resolved late at run time; an element
                ' without it throws and ends the loop there.
                Me.cmbObjekttypen.Items.Add(element.aName)
            Next
        Catch ex As Exception
            MsgBox("Es konnte keine Verbindung zum windream-Server hergestellt werden.", MsgBoxStyle.Critical, "Fehler beim Zugriff auf windream-Server")
        End Try

    End Sub

    Private Sub cmbProfiles_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbProfiles.ButtonClick

    End Sub

    ''' <summary>
    ''' Maps a clicked profile name back to its row: the loop counts the rows of TBPM_PROFILE and
    ''' moves the binding position to the index of the matching row, so the third row sets Position
    ''' 2. This matches only while the binding source lists rows in table order. If two profiles
    ''' share a name, the last match wins.
    ''' </summary>
    Private Sub cmbProfiles_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles cmbProfiles.DropDownItemClicked
        Me.cmbProfiles.Text = e.ClickedItem.Text
        Dim iRow As Integer = 0
        For Each ROW As DataRow In Me.BrilaZo.TBPM_PROFILE.Rows
            If e.ClickedItem.Text = ROW.Item("NAME") Then
                Me.TBPM_PROFILEBindingSource.Position = iRow
            End If
            iRow = iRow + 1
        Next

    End Sub

#Region "UserDesigner Tabfunktionen"


    ''' <summary>
    ''' Preselects the current search path in the file dialog and copies the chosen file back only
    ''' on OK, so Cancel keeps the old value.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWDSuche.Click
        ' Formular anzeigen, Rückgabewert auswerten!
        If Me.WD_SEARCHTextBox.Text <> "" Then
            dlgWindreamsuche.FileName = Me.WD_SEARCHTextBox.Text
        End If

        If dlgWindreamsuche.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Ausgewählte Datei
            Me.WD_SEARCHTextBox.Text = dlgWindreamsuche.FileName

        End If
    End Sub

    ''' <summary>
    ''' Starts the file named in WD_SEARCHTextBox as a process and waits for it to exit, so the form
    ''' stays unresponsive until then.
    ''' </summary>
    Private Sub btnopenSuche_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnopenSuche.Click
        Try

            If Me.WD_SEARCHTextBox.Text <> "" Then
                Dim myProcess As New Process
                myProcess.StartInfo.FileName = Me.WD_SEARCHTextBox.Text
                myProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal

                myProcess.Start()
                myProcess.WaitForExit()
                myProcess.Close()

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei öffnen der windream-Suche:")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the current profile. After bindings are written and EndEdit runs, an unchanged table
    ''' only hides the saved label. A changed table goes through TBPM_PROFILETableAdapter.Update,
    ''' and the label then shows. Errors leave the label as it was and appear in a message box.
    ''' </summary>
    Private Sub VWPM_PROFILE_USERBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VWPM_PROFILE_USERBindingNavigatorSaveItem.Click
        Try


            ' Mono's EndEdit reads no bound field (.NET's does), so the fields are written first
            For Each b As Binding In Me.TBPM_PROFILEBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            Me.TBPM_PROFILEBindingSource.EndEdit()

            ' GetChanges returns Nothing when no row is added, modified or deleted, which is how a
            ' save with nothing to write is recognised.
            If Me.BrilaZo.TBPM_PROFILE.GetChanges Is Nothing Then
                tstrlblSave.Visible = False
            Else
                TBPM_PROFILETableAdapter.Update(Me.BrilaZo.TBPM_PROFILE)
                tstrlblSave.Visible = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Speichern des Profils:")
        End Try
    End Sub

    ''' <summary>
    ''' The column defaults are set just before the binding source creates the row, so the new
    ''' profile carries the current Windows user as creator and type 1. The defaults stay on the
    ''' columns afterwards, so rows added any other way get them too.
    ''' </summary>
    Private Sub TBPM_PROFILEBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TBPM_PROFILEBindingSource.AddingNew
        Me.BrilaZo.TBPM_PROFILE.ADDED_WHOColumn.DefaultValue = Environment.UserName
        Me.BrilaZo.TBPM_PROFILE.TYPEColumn.DefaultValue = 1
    End Sub

    ''' <summary>
    ''' Runs whenever the current profile changes, including during fills. It hides the previous
    ''' profile's saved label and mirrors the bound name into cmbProfiles, with a placeholder text
    ''' when the name is empty.
    ''' </summary>
    Private Sub TBPM_PROFILEBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBPM_PROFILEBindingSource.PositionChanged
        tstrlblSave.Visible = False
        If Me.NAMETextBox.Text = "" Then
            cmbProfiles.Text = "Kein Profil gewählt"
        Else
            cmbProfiles.Text = Me.NAMETextBox.Text
        End If

        ' The index list depends on the selected profile's object type, so it is rebuilt on every
        ' position change once the form is shown (Load fills the profiles before the DMS is ready and
        ' lists the indices itself at its end).
        If formloaded Then Indexe_eintragen()

        ' Final indices are reloaded only while their tab (index 1) is open;
        ' TabControl2_SelectedIndexChanged loads them when that tab is opened later.
        If tabctrl_Profilkonfig.SelectedIndex = 1 Then
            Refresh_Final_indexe()
        End If

    End Sub

    Private Sub tstrpbtn_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tstrpbtn_add.Click
        ' Counts the stored profiles plus the one about to be added: with LICENSE_PROFILES at 10
        ' and 10 profiles stored the count is 11, and the add is refused. AddNew creates the row
        ' only in the binding source; nothing reaches the database until the profile is saved.
        Dim iAnzprofilelocal As Integer? = TBPM_PROFILETableAdapter.cmdAnzProfile() + 1
        If iAnzprofilelocal > LICENSE_PROFILES Then
            MsgBox("Sie haben die maximale Anzahl (" & LICENSE_PROFILES & ") von lizensierten Profilen erreicht!" & vbNewLine & "Bitte löschen Sie Profile oder setzen sich mit Beispielsoft in Verbindung!", MsgBoxStyle.Exclamation, "Achtung Lizenzhinweis:")
        Else
            TBPM_PROFILEBindingSource.AddNew()
        End If
    End Sub

    Private Sub GUIDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROFILGUIDTextBox.TextChanged

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnDesigner_open.Click
        ' Hands the current profile to frmFormDesigner through shared values (profile_guid,
        ' CURRENT_ProfilGUID, CURRENT_OBJECTTYPE, CURRENT_ProfilName), all set before the modal
        ' ShowDialog. AndAlso keeps CInt from running on empty text.
        If Me.PROFILGUIDTextBox.Text <> "" AndAlso CInt(Me.PROFILGUIDTextBox.Text) > 0 Then
            profile_guid = CInt(Me.PROFILGUIDTextBox.Text)

            CURRENT_ProfilGUID = CInt(Me.PROFILGUIDTextBox.Text)
            My.Settings.Save()
            CURRENT_OBJECTTYPE = Me.cmbObjekttypen.Text
            CURRENT_ProfilName = Me.NAMETextBox.Text
            frmFormDesigner.ShowDialog()
        Else
            MsgBox("Eindeutiges Profil konnte nicht an den FormDesigner weitergegeben werden:", MsgBoxStyle.Exclamation)
        End If

    End Sub

    Private Sub btnmovetoFolderDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmovetoFolderDialog.Click
        ' Only an OK result overwrites the move-to folder, so cancelling keeps the old path.
        If FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Ausgewähltes Verzeichnis
            MOVE2FOLDERTextBox.Text = FolderBrowserDialog1.SelectedPath

        End If
    End Sub

    Private Sub ADDED_WHOLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Loads the users assigned to profile ID into TBPROFILE_USER, which the assignment grid shows;
    ''' errors appear in a message box.
    ''' </summary>
    Public Sub FillProfile_User(ByVal ID As Integer)
        Try

            Me.TBPROFILE_USERTableAdapter.Fill(Me.BrilaZo.TBPROFILE_USER, ID)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden der User zu Profil:")
        End Try

    End Sub

    Private Sub TBPM_USERBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TBPM_USERBindingSource.AddingNew
        ' Stamps new user rows with the current Windows user as creator; the default stays on the
        ' column afterwards.
        Me.BrilaZo.TBPM_USER.ADDED_WHOColumn.DefaultValue = Environment.UserName
    End Sub

    ''' <summary>
    ''' Runs only when the assignment tab (index 1) is active and the form is shown. Selecting a
    ''' profile row stores its first-column value in zuordnungsprofil, which the drag-drop insert
    ''' later uses, and loads that profile's users. Exceptions, such as having no current row during
    ''' a refill, are swallowed silently.
    ''' </summary>
    Private Sub TBPM_PROFILE_ZuordnungDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBPM_PROFILE_ZuordnungDataGridView.SelectionChanged
        If TabControl1.SelectedIndex = 1 Then
            If formloaded Then
                Try
                    Dim iRowIndex As Integer = Me.TBPM_PROFILE_ZuordnungDataGridView.CurrentRow.Index
                    If Me.TBPM_PROFILE_ZuordnungDataGridView.Item(0, iRowIndex).Value IsNot Nothing Then
                        zuordnungsprofil = (Me.TBPM_PROFILE_ZuordnungDataGridView.Item(0, iRowIndex).Value)
                        FillProfile_User(zuordnungsprofil)
                    End If
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

    Private Sub TBPM_USERDataGridView_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TBPM_USERDataGridView.Validating
        ' Validating fires when the grid loses focus, so leaving the user grid saves pending user
        ' edits.
        Save_User()
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        Save_User()
    End Sub

    ''' <summary>
    ''' Saves the user table in two steps. First all bindings are written and committed, so changes
    ''' can be detected. When something changed, the current Windows user is stamped into
    ''' CHANGED_WHO, that binding is written and committed again, and then Update runs. With no
    ''' edits, CHANGED_WHO is left untouched.
    ''' </summary>
    Public Sub Save_User()
        Try
            ' Mono's EndEdit reads no bound field (.NET's does), so the fields are written first
            For Each b As Binding In Me.TBPM_USERBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            Me.TBPM_USERBindingSource.EndEdit()
            If Me.BrilaZo.TBPM_USER.GetChanges Is Nothing Then
                lblSaveUser.Visible = False
            Else
                Me.CHANGED_WHOTextBox1.Text = Environment.UserName
                Me.CHANGED_WHOTextBox1.DataBindings("Text").WriteValue() ' Mono's EndEdit reads no bound field
                TBPM_USERBindingSource.EndEdit()
                TBPM_USERTableAdapter.Update(Me.BrilaZo.TBPM_USER)
                lblSaveUser.Visible = True
            End If
        Catch ex As Exception
            MsgBox("Fehler in Save_User:" & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub TBPM_USERDataGridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TBPM_USERDataGridView.MouseDown
        ' Starts a drag of the clicked user's first-column value, unless editing mode is on (the
        ' toggle button then reads the active caption). Before the drag, the selected profile is
        ' read again into zuordnungsprofil and its users are reloaded, so the drop inserts for the
        ' profile currently selected.
        If Not (Me.tsbtnworkUser.Text = "Bearbeitung aktiv") AndAlso Me.TBPM_USERDataGridView.CurrentRow IsNot Nothing Then
            Dim iRowIndex As Integer = Me.TBPM_USERDataGridView.CurrentRow.Index
            If Me.TBPM_USERDataGridView.Item(0, iRowIndex).Value IsNot Nothing Then
                'Profil mit aufgezeichnet um die Profile-Daten zu aktualisieren
                If Me.TBPM_PROFILE_ZuordnungDataGridView.CurrentRow IsNot Nothing Then
                    Dim iRowIndex1 As Integer = Me.TBPM_PROFILE_ZuordnungDataGridView.CurrentRow.Index
                    If Me.TBPM_PROFILE_ZuordnungDataGridView.Item(0, iRowIndex1).Value IsNot Nothing Then
                        zuordnungsprofil = (Me.TBPM_PROFILE_ZuordnungDataGridView.Item(0, iRowIndex1).Value)
                        FillProfile_User(zuordnungsprofil)
                    End If
                End If
                ' DoDragDrop blocks until the drop ends; the target reads this string back as
                ' DataFormats.Text and converts it to the user ID.
                Me.TBPM_USERDataGridView.DoDragDrop(Me.TBPM_USERDataGridView.Item(0, iRowIndex).Value.ToString(), DragDropEffects.Copy)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Assigns the dragged user ID to zuordnungsprofil, credited to the current Windows user, then
    ''' reloads the list so the new row appears. A missing profile row or non-numeric drag text
    ''' throws and is reported in a message box.
    ''' </summary>
    Private Sub TBPROFILE_USERDataGridView_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TBPROFILE_USERDataGridView.DragDrop
        Try
            Dim iRowIndex As Integer = Me.TBPM_PROFILE_ZuordnungDataGridView.CurrentRow.Index
            If Me.TBPM_PROFILE_ZuordnungDataGridView.Item(0, iRowIndex).Value IsNot Nothing Then
                TBPROFILE_USERTableAdapter.CMDInsert(zuordnungsprofil, CInt(e.Data.GetData(DataFormats.Text)), Environment.UserName)
                FillProfile_User(zuordnungsprofil)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Hinzufügen eines Users:")
        End Try

    End Sub

    Private Sub TBPROFILE_USERDataGridView_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TBPROFILE_USERDataGridView.DragEnter
        ' Only text data is accepted, matching the string the user grid puts on the drag; anything
        ' else shows the no-drop cursor.
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Reads the first-column value of the current assignment row and deletes that assignment
        ' directly in the database through cmdDelete; a value of zero or less is skipped.
        Dim iRowIndex As Integer = Me.TBPROFILE_USERDataGridView.CurrentRow.Index
        Dim iGuid As Integer = CInt(Me.TBPROFILE_USERDataGridView.Item(0, iRowIndex).Value)
        If iGuid > 0 Then
            TBPROFILE_USERTableAdapter.cmdDelete(iGuid)
        End If

    End Sub

    Private Sub btnlicensemanager_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlicensemanager_open.Click
        frmLicense.ShowDialog()
    End Sub



    ''' <summary>
    ''' Saves the configuration row the same way Save_User saves users: write the bindings and
    ''' commit. When GetChanges finds edits, it stamps GEAENDERTWER with the current user, commits
    ''' again, updates and shows a success text in tstrpinfo.
    ''' </summary>
    Public Sub Save_Konfiguration()
        ' There is no Try here, so database errors reach the caller.
        ' Mono's NumericUpDown misses a typed value that changed its text only once after an earlier check of
        ' it (typed over the selection); its text set anew is read as typed
        Dim interval As String = INTERVALL_CKECK_NO_OF_FILESNumericUpDown.Text : INTERVALL_CKECK_NO_OF_FILESNumericUpDown.Text = "" : INTERVALL_CKECK_NO_OF_FILESNumericUpDown.Text = interval
        ' Mono's EndEdit reads no bound field (.NET's does), so the fields are written first
        For Each b As Binding In Me.TBPM_KONFIGURATIONBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
        Me.TBPM_KONFIGURATIONBindingSource.EndEdit()
        If Me.BrilaZo.TBPM_KONFIGURATION.GetChanges Is Nothing Then
            tstrpinfo.Visible = False
        Else
            Me.GEAENDERTWERTextBox.Text = Environment.UserName
            Me.GEAENDERTWERTextBox.DataBindings("Text").WriteValue() ' Mono's EndEdit reads no bound field
            Me.TBPM_KONFIGURATIONBindingSource.EndEdit()
            TBPM_KONFIGURATIONTableAdapter.Update(Me.BrilaZo.TBPM_KONFIGURATION)
            tstrpinfo.Text = "Konfiguration wurde erfolgreich gespeichert"
            tstrpinfo.Visible = True
        End If
    End Sub

    Private Sub frmProfileDesigner_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown comes after Load, so from here on the position and selection handlers do their
        ' full work.
        formloaded = True
    End Sub

    Private Sub btnSaveKonfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveKonfig.Click
        Try
            ' Catches what Save_Konfiguration lets through and shows it; tstrpinfo then stays as
            ' it was.
            Save_Konfiguration()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Speichern der Konfiguration:")
        End Try
    End Sub

    Private Sub TBPROFILE_USERDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TBPROFILE_USERDataGridView.CellContentClick

    End Sub

    Private Sub tsbtnworkUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnworkUser.Click
        ' Toggles editing mode by the button's own caption, which TBPM_USERDataGridView_MouseDown
        ' also reads to block drags. User tab 1 opens while editing and tab 0 otherwise; any
        ' caption other than the first one switches editing off.
        If Me.tsbtnworkUser.Text = "User-Daten bearbeiten" Then
            Me.tsbtnworkUser.Text = "Bearbeitung aktiv"
            Me.TabControlUser.SelectedIndex = 1
        Else
            Me.tsbtnworkUser.Text = "User-Daten bearbeiten"
            Me.TabControlUser.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Hides the saved label, then loads the final-indexing rows of the profile whose GUID is in
    ''' PROFILGUIDTextBox, but only once the form is shown and a GUID is present.
    ''' </summary>
    Private Sub Refresh_Final_indexe()
        Try
            Me.lblSaveFinalIndex.Visible = False
            If formloaded Then
                If Not PROFILGUIDTextBox.Text = String.Empty Then
                    Me.TBPM_PROFILE_FINAL_INDEXINGTableAdapter.FillByID(Me.BrilaZo.TBPM_PROFILE_FINAL_INDEXING, CInt(Me.PROFILGUIDTextBox.Text))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Refresh_Final_indexe:")
        End Try

    End Sub

    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabctrl_Profilkonfig.SelectedIndexChanged
        ' Opening tab 1 records the chosen object type in CURRENT_OBJECTTYPE before the final
        ' indices of the current profile are loaded.
        If tabctrl_Profilkonfig.SelectedIndex = 1 Then
            CURRENT_OBJECTTYPE = Me.cmbObjekttypen.Text
            Refresh_Final_indexe()
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The log is loaded only when tab 3 opens, not at form load.
        Select Case Me.TabControl1.SelectedIndex
            Case 3 'Refresh Log
                Refresh_log()
        End Select


    End Sub

    Private Sub BindingNavigatorDeleteItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem1.Click
        Try
            ' Clears the log through CmdDelete, which takes no arguments, then reloads it so the
            ' grid matches the database.
            TBPM_ERROR_LOGTableAdapter.CmdDelete()
            Refresh_log()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Delete Log:")
        End Try

    End Sub

    ''' <summary>
    ''' Reloads TBPM_ERROR_LOG from the database; called both when the log tab opens and after the
    ''' log is deleted.
    ''' </summary>
    Public Sub Refresh_log()
        Try
            TBPM_ERROR_LOGTableAdapter.Fill(Me.BrilaZo.TBPM_ERROR_LOG)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Refresh Error:")
        End Try


    End Sub

#End Region
End Class
End Namespace
