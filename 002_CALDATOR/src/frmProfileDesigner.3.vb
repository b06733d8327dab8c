' Edits the final indexes of the current profile, either as fixed values or as SQL commands, and
' also copies or deletes whole profiles, tests the e-mail settings, reloads the user list and
' clears queued profile files. The profile being edited is identified throughout by the text of
' PROFILGUIDTextBox, and most writes go through table adapters keyed by that id. An insert session
' starts with ToolStripButton2: it fills both index combo boxes from the selected object type,
' enables the final-index tabs and sets INSERT_ACTIVE. Later handlers read INSERT_ACTIVE to choose
' between inserting a new row and updating the grid's current row, and clear it once a row has
' been written.
Namespace CALDATOR
Partial Public Class frmProfileDesigner
    Inherits System.Windows.Forms.Form

    '*********************************************************************************************************************
    'Final Indexing
    '*********************************************************************************************************************
    Private Sub cmbIndexe_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbIndexe.SelectedIndexChanged
        ' An empty selection, such as the one ToolStripButton2 sets after refilling the list,
        ' leaves the input controls as they are.
        If cmbIndexe.SelectedIndex = -1 Then Return
        ' Insertion is enabled up front and withdrawn only in Case Else, so only index types
        ' listed below can be inserted.
        btnInsert_FinalIndex.Enabled = True
        btnStampDate.Visible = False
        btnStampDate.Visible = False

        ' The type code returned for the chosen index name decides which input is shown. The
        ' system-stamp group is shown only for text, number, vector text and vector date, and each
        ' case except plain boolean clears the old value.
        Select Case _windreamPM.GetTypeOfIndex(cmbIndexe.Text)

            Case 1      'TEXT
                lblIndex.Text = "Definieren Sie den festen Wert: (Text)"
                lblIndex.Visible = True
                txtindexwert_final.Visible = True
                grbxSystemStamps.Visible = True
                btnStampDate.Visible = True
                btnStampDate.Visible = True
                txtindexwert_final.Text = ""
                chkbxfinalIndex.Visible = False

            Case 2      'ZAHL
                lblIndex.Text = "Definieren Sie den festen Wert: (Zahl)"
                lblIndex.Visible = True
                txtindexwert_final.Visible = True
                grbxSystemStamps.Visible = True
                btnStampDate.Visible = True
                btnStampDate.Visible = True
                txtindexwert_final.Text = ""
                chkbxfinalIndex.Visible = False

            Case 3      'DECIMAL
                lblIndex.Text = "Definieren Sie den festen Wert: (Decimal)"
                lblIndex.Visible = True
                txtindexwert_final.Visible = True
                grbxSystemStamps.Visible = False
                txtindexwert_final.Text = ""
                chkbxfinalIndex.Visible = False


            ' For plain boolean the text box is hidden and the checkbox starts checked;
            ' btnInsert_FinalIndex_Click reads the checkbox exactly when the text box is hidden.
            Case 4      'BOOLEAN
                lblIndex.Text = "Wählen Sie den Boolean-Wert: (Ja/Nein)"
                lblIndex.Visible = True
                txtindexwert_final.Visible = False
                grbxSystemStamps.Visible = False
                chkbxfinalIndex.CheckState = CheckState.Checked
                chkbxfinalIndex.Visible = True

            Case 5      'DATE
                lblIndex.Text = "Definieren Sie den festen Wert: (Date)"
                lblIndex.Visible = True
                txtindexwert_final.Visible = True
                grbxSystemStamps.Visible = False
                txtindexwert_final.Text = ""
                chkbxfinalIndex.Visible = False


            Case 4096 + 11       'VEKTORFELD ZAHL
                lblIndex.Text = "Definieren Sie den festen Wert - Vektorfeld: (Zahl)"
                lblIndex.Visible = True
                txtindexwert_final.Visible = True
                grbxSystemStamps.Visible = False
                txtindexwert_final.Text = ""
                chkbxfinalIndex.Visible = False

            Case 4096 + 1      'VEKTORFELD TEXT
                lblIndex.Text = "Definieren Sie den festen Wert - Vektorfeld: (Text)"
                lblIndex.Visible = True
                txtindexwert_final.Visible = True
                grbxSystemStamps.Visible = True
                btnStampDate.Visible = True
                btnStampDate.Visible = True
                txtindexwert_final.Text = ""
                chkbxfinalIndex.Visible = False

            ' Vector boolean uses the free text box, not the checkbox, so its value is stored as
            ' whatever text is typed.
            Case 4096 + 4   'VEKTORFELD BOOLEAN
                lblIndex.Text = "Definieren Sie den festen Wert - Vektorfeld: (Boolean)"
                lblIndex.Visible = True
                txtindexwert_final.Visible = True
                grbxSystemStamps.Visible = False
                btnStampDate.Visible = False
                txtindexwert_final.Text = ""
                chkbxfinalIndex.Visible = False


            Case 4096 + 5    'VEKTORFELD DATE
                lblIndex.Text = "Definieren Sie den festen Wert - Vektorfeld: (Date)"
                lblIndex.Visible = True
                txtindexwert_final.Visible = True
                grbxSystemStamps.Visible = True
                btnStampDate.Visible = True
                txtindexwert_final.Text = ""
                chkbxfinalIndex.Visible = False


            Case 4096 + 8     'VEKTORFELD CURRENCY
                lblIndex.Text = "Definieren Sie den festen Wert - Vektorfeld: (Currency)"
                lblIndex.Visible = True
                txtindexwert_final.Visible = True
                grbxSystemStamps.Visible = False
                txtindexwert_final.Text = ""
                chkbxfinalIndex.Visible = False


            ' Any type code not listed above blocks the insert button until another index is
            ' chosen.
            Case Else
                btnInsert_FinalIndex.Enabled = False
        End Select
    End Sub


    '*********************************************************************************************************************
    '****************** ACTION: Final Index anlegen.
    '*********************************************************************************************************************
    Private Sub btnInsert_FinalIndex_Click(sender As Object, e As EventArgs) Handles btnInsert_FinalIndex.Click
        ' The success label from an earlier insert is hidden first, so it is visible again only if
        ' this insert succeeds.
        lblSaveFinalIndex.Visible = False
        ' The checkbox picks the source of the index name: the combo box for normal indexes, or
        ' the typed identifier for vector fields.
        If CheckBoxPMVEKTOR.Checked = False Then
            If cmbIndexe.SelectedIndex <> -1 Then
                Dim Indexwert As String = ""
                ' The visibility set by cmbIndexe_SelectedIndexChanged decides which control holds
                ' the value: the text box if shown, otherwise the boolean checkbox.
                If txtindexwert_final.Visible = True Then
                    Indexwert = txtindexwert_final.Text
                Else
                    If chkbxfinalIndex.CheckState = CheckState.Checked Then
                        ' The enum is converted to its numeric text, so a checked box stores "1"
                        ' and an unchecked box stores "0". The vector branch below stores "True"
                        ' or "False" instead.
                        Indexwert = CheckState.Checked
                    Else
                        Indexwert = CheckState.Unchecked
                    End If
                End If
                Try
                    ' The trailing 0 and "" fill the connection and SQL-command arguments, which
                    ' btnSaveSQLCommand_Click fills with real values; a fixed-value index has
                    ' neither.
                    TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdInsert(Me.PROFILGUIDTextBox.Text, cmbIndexe.Text, Indexwert, Environment.UserName, 0, "")
                    lblSaveFinalIndex.Text = "Der Index wurde erfolgreich angelegt - " & Now()
                    lblSaveFinalIndex.Visible = True
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Anlage Final Index:")
                End Try
            End If
        Else
            ' Vektorfeld:
            If txtBezeichner.Text <> "" Then
                Dim Indexwert As String = ""
                If txtindexwert_final.Visible = True Then
                    Indexwert = txtindexwert_final.Text
                Else
                    If chkbxfinalIndex.CheckState = CheckState.Checked Then
                        Indexwert = "True"
                    Else
                        Indexwert = "False"
                    End If
                End If
                Try
                    ' The stored index name is the identifier with "[%VKT" in front, so typing
                    ' Kunde stores "[%VKTKunde".
                    TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdInsert(Me.PROFILGUIDTextBox.Text, "[%VKT" & txtBezeichner.Text, Indexwert, Environment.UserName, 0, "")
                    lblSaveFinalIndex.Text = "Der Index wurde erfolgreich angelegt - " & Now()
                    lblSaveFinalIndex.Visible = True
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Anlage Final Index in VEKTORFELD:")
                End Try
            End If
        End If

        ' These steps run whether or not a row was written. Insert mode ends and the tabs are
        ' locked until ToolStripButton2 is pressed again.
        Refresh_Final_indexe()
        INSERT_ACTIVE = False
        TabControlFinalIndices.Enabled = False
    End Sub

    Private Sub ToolStripButton1_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Refresh_Final_indexe()
    End Sub

    '*********************************************************************************************************************
    '****************** ACTION: Profil kopieren.
    '*********************************************************************************************************************
    Private Sub tsbtnProfilkopieren_Click(sender As Object, e As EventArgs) Handles tsbtnProfilkopieren.Click

        Dim result As MsgBoxResult = MsgBox("Wollen Sie das gesamte Profil kopieren?" & vbCrLf & "Alle Einstellungen werden übernommen, das Profil wird angelegt und inaktiv gesetzt!", MsgBoxStyle.YesNo, "Bestätigung erforderlich:")
        If result = MsgBoxResult.Yes Then
            Try
                ' The copy is inserted first, and the highest profile GUID is then taken as its
                ' id. The controls and final indexes below are attached to that id.
                TBPM_PROFILETableAdapter.cmdInsert_Copy(Environment.UserName, PROFILGUIDTextBox.Text)
                Dim NEW_PROFIL_ID As Integer = TBPM_PROFILETableAdapter.cmdMaxGuid
                ' A non-positive id skips every further copy step and shows no message.
                If NEW_PROFIL_ID > 0 Then

                    'Kopieren der Steuerelemente:
                    Dim SQL As String = "INSERT INTO TBPM_PROFILE_CONTROLS (NAME, PROFIL_ID, CTRL_TYPE, CTRL_TEXT, X_LOC, Y_LOC, ADDED_WHO, INDEX_NAME, TYP, VALIDATION, CHOICE_LIST, CONNECTION_ID, SQL_UEBERPRUEFUNG, HEIGHT, WIDTH, READ_ONLY, LOAD_IDX_VALUE, FONT_STYLE, FONT_SIZE, FONT_FAMILY, FONT_COLOR) SELECT LOWER(CTRL_TYPE + CONVERT(VARCHAR(4),ROW_NUMBER() OVER (ORDER BY CTRL_TYPE))),@NEW_PROFIL_ID, CTRL_TYPE, CTRL_TEXT, X_LOC, Y_LOC, '@User', INDEX_NAME, TYP, VALIDATION, CHOICE_LIST, CONNECTION_ID, SQL_UEBERPRUEFUNG, HEIGHT, WIDTH, READ_ONLY, LOAD_IDX_VALUE, FONT_STYLE, FONT_SIZE, FONT_FAMILY, FONT_COLOR FROM TBPM_PROFILE_CONTROLS AS TBPM_PROFILE_CONTROLS_1 WHERE (PROFIL_ID = @Copy_profilId) "
                    ' The placeholders are replaced as text, not bound as parameters. The new id
                    ' is inserted as a number, and the copy id goes through CInt, so a non-numeric
                    ' profile id throws and is reported by the Catch.
                    SQL = SQL.Replace("@NEW_PROFIL_ID", NEW_PROFIL_ID)
                    ' The user name goes inside the quoted '@User' literal, so each single quote
                    ' is doubled. O'Neil becomes O''Neil.
                    SQL = SQL.Replace("@User", Environment.UserName.Replace("'", "''"))
                    SQL = SQL.Replace("@Copy_profilId", CInt(PROFILGUIDTextBox.Text).ToString())

                    ' Final indexes are copied by the adapter before the controls. The success
                    ' message depends only on the control copy, and the profile list is reloaded
                    ' in either case.
                    TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdInsert_Copy(NEW_PROFIL_ID, Environment.UserName, PROFILGUIDTextBox.Text)
                    If Execute_SQL(SQL) = True Then
                        MsgBox("Das Profil " & NAMETextBox.Text & " wurde erfolgreich kopiert!", MsgBoxStyle.Information, "Erfolgsmeldung")
                    End If
                    Refresh_Profildaten()
                End If
            Catch ex As Exception
                MsgBox("Fehler bei Anlage Profilkopie:" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Fehler:")
            End Try
        End If
    End Sub

    '*********************************************************************************************************************
    '****************** Execute any SQL-Statement.
    '*********************************************************************************************************************
    Private Function Execute_SQL(SQL As String)
        ' Every call opens and disposes its own connection. Any failure is shown together with the
        ' SQL text and turned into False, so callers branch on the result instead of catching
        ' exceptions.
        Try

            Using cn As New SqlClient.SqlConnection(MyConnectionString)
                Using cm As New SqlClient.SqlCommand(SQL, cn)
                    cn.Open()
                    cm.ExecuteNonQuery()
                End Using
            End Using
            Return True
        Catch ex As Exception
            MsgBox("Fehler in Execute_SQL: " & vbCrLf & ex.Message & vbCrLf & vbCrLf & _
                   " SQL: " & SQL)
            Return False
        End Try
    End Function

    Private Sub tsbtndeleteProfil_Click(sender As Object, e As EventArgs) Handles tsbtndeleteProfil.Click

        Dim result As MsgBoxResult = MsgBox("Sind Sie sicher, dass Sie das Profil " & NAMETextBox.Text & " löschen wollen?", MsgBoxStyle.YesNo, "Bestätigung erforderlich:")
        If result = MsgBoxResult.Yes Then
            Try
                Dim ProfilID As String = PROFILGUIDTextBox.Text
                ' Rows in TBPM_CONTROL_TABLE are found through the profile's controls, so they
                ' must be deleted before TBPM_PROFILE_CONTROLS is emptied further down.
                Dim SQL_CMD As String = "delete from TBPM_CONTROL_TABLE where CONTROL_ID in (SELECT GUID FROM TBPM_PROFILE_CONTROLS where PROFIL_ID = " & CInt(ProfilID) & ")"
                ClassDatabase.Execute_non_Query(SQL_CMD, False)
                ' Dependent data goes first (error log, files, final indexes, controls, user
                ' links) and the profile row goes last. An exception stops the remaining steps and
                ' skips the refresh.
                TBPM_ERROR_LOGTableAdapter.DeletePROFIL(CInt(ProfilID))
                TBPM_PROFILE_FILESTableAdapter.cmdDeleteProfilData(CInt(ProfilID))
                TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdDelete_ProfilID(CInt(ProfilID))
                TBPM_PROFILE_CONTROLSTableAdapter.cmdDeleteProfil(CInt(ProfilID))
                TBPROFILE_USERTableAdapter.CmdDelete_ProfilID(CInt(ProfilID))
                TBPM_PROFILETableAdapter.cmdDelete(CInt(ProfilID))
                MsgBox("Das Profil " & NAMETextBox.Text & " wurde erfolgreich gelöscht!", MsgBoxStyle.Information, "Erfolgsmeldung")
                Refresh_Profildaten()
            Catch ex As Exception
                MsgBox("Fehler bei Löschen des Profils:" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Fehler:")
            End Try
        End If
    End Sub


    '*********************************************************************************************************************
    '****************** ACTION: EMAIL Konfiguration checken und testen.
    '*********************************************************************************************************************
    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles btnTest_Email.Click
        ' All five fields must be non-empty. The settings are saved only after the test mail call
        ' returns.
        If txtemailEmpfaenger.Text <> "" And EMAIL_FROMTextBox.Text <> "" And EMAIL_SMTPTextBox.Text <> "" And EMAIL_USERTextBox.Text <> "" And EMAIL_PWTextBox.Text <> "" Then
            email.Send_Log_Mail("<b>Dies ist eine Testemail! Gesendet vom Softwaremodul Process-Manager DD.</b><p>", "Testemail Process-Manager", EMAIL_FROMTextBox.Text, EMAIL_SMTPTextBox.Text, EMAIL_USERTextBox.Text, EMAIL_PWTextBox.Text, txtemailEmpfaenger.Text, True, False)
            Save_Konfiguration()
        Else
            MsgBox("Bitte geben Sie in allen Pflichtfeldern einen Wert ein!", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub EMAIL_ACTIVECheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles EMAIL_ACTIVECheckBox.CheckedChanged
        ' The e-mail settings group can be edited only while e-mail is switched on.
        If EMAIL_ACTIVECheckBox.Checked = True Then
            grpbxEmail.Enabled = True
        Else
            grpbxEmail.Enabled = False
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles btnStampUser.Click
        ' Puts the literal token vUserName into the fixed value. It is stored as typed, like any
        ' other text value.
        txtindexwert_final.Text = "vUserName"
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles btnStampDate.Click
        ' Same as the user stamp, but with the literal token vDate.
        txtindexwert_final.Text = "vDate"
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPMVEKTOR.CheckedChanged
        ' Vector mode swaps the index combo box for a free identifier and always shows the value
        ' text box, so btnInsert_FinalIndex_Click takes the typed text.
        If CheckBoxPMVEKTOR.Checked = True Then
            txtBezeichner.Visible = True
            cmbIndexe.Visible = False
            txtBezeichner.Text = ""
            lblIndexPMVektor.Text = "Bezeichner für VektorIndex eingeben:"
            lblIndex.Visible = True
            lblIndex.Text = "Bitte den festen Wert als String eingeben:"
            txtindexwert_final.Visible = True
            grbxSystemStamps.Visible = True
            txtindexwert_final.Text = ""
            chkbxfinalIndex.Visible = False
        Else
            ' Leaving vector mode hides all value inputs until an index is picked again in
            ' cmbIndexe.
            txtBezeichner.Visible = False
            cmbIndexe.Visible = True
            lblIndexPMVektor.Text = "Index wählen:"
            lblIndex.Visible = False
            txtindexwert_final.Visible = False
            grbxSystemStamps.Visible = False
            txtindexwert_final.Text = ""
            chkbxfinalIndex.Visible = False
        End If
    End Sub

    Private Sub btnopen_SQLAdmin_Click(sender As Object, e As EventArgs) Handles btnopen_SQLAdmin.Click
        frmSQL_Admin.ShowDialog()
    End Sub

    Private Sub btnRefreshProfiles_Click(sender As Object, e As EventArgs) Handles btnRefreshProfiles.Click
        Refresh_Profildaten()
    End Sub

    ''' <summary>
    ''' Starts an insert session. The tabs are enabled and both combo boxes are refilled with the
    ''' same index names, one for fixed values and one for SQL commands.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        TabControlFinalIndices.Enabled = True
        cmbIndexe.Items.Clear()
        cmbIndexe2.Items.Clear()
        Dim test1 As String() = _windreamPM.GetIndicesByObjecttype(cmbObjekttypen.Text)
        ' With no indices returned, the lists stay empty, but insert mode is still switched on.
        If test1 IsNot Nothing Then
            For Each can As String In test1
                cmbIndexe.Items.Add(can)
                cmbIndexe2.Items.Add(can)
            Next
            cmbIndexe.SelectedIndex = -1
        End If
        INSERT_ACTIVE = True
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        ' Column 0 of the grid holds the final-index id. CurrentRow is Nothing when the grid has
        ' no row, and then there is nothing to delete.
        If TBPM_PROFILE_FINAL_INDEXINGDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim currentrow As Integer = TBPM_PROFILE_FINAL_INDEXINGDataGridView.CurrentRow.Index
        Dim IndexID As Integer = CType(TBPM_PROFILE_FINAL_INDEXINGDataGridView(0, currentrow).Value, Integer)
        ' Only a positive id is deleted; the refresh and the message follow in either case.
        If IndexID > 0 Then
            TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdDelete(IndexID)
        End If
        Refresh_Final_indexe()
        MsgBox("Index erfolgreich gelöscht!", MsgBoxStyle.Information, "Hinweis:")
    End Sub

    Private Sub ACTIVECheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles ACTIVECheckBox.CheckedChanged
        ' A lime background marks an active profile at a glance.
        If ACTIVECheckBox.Checked = True Then
            ACTIVECheckBox.BackColor = Color.Lime
        Else
            ACTIVECheckBox.BackColor = Color.Transparent
        End If
    End Sub

    '*********************************************************************************************************************
    '****************** ACTION: Fenster Verbindungen.
    '*********************************************************************************************************************
    Private Sub btnConnections_Click(sender As Object, e As EventArgs) Handles btnConnections.Click

        frmConnection.ShowDialog()

    End Sub

    '*****************************************************************************************************************************************************************
    '
    '                       Benutzerkonfiguration:
    '*****************************************************************************************************************************************************************
    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs)
        ' The wait cursor covers the modal dialog and the reload that follows it.
        Me.Cursor = Cursors.WaitCursor
        frmUserKonfig_AddUsers.ShowDialog()
        Load_User()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TBPM_USERBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles TBPM_USERBindingSource.ListChanged
        ' "Neu hinzufügen" edits the new user: Mono's AddNew leaves the position on the row before.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso TBPM_USERBindingSource(e.NewIndex).IsNew Then TBPM_USERBindingSource.Position = e.NewIndex
    End Sub

    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        Load_User()
    End Sub
    ''' <summary>
    ''' Load errors are shown and swallowed, so callers carry on with whatever the table held
    ''' before.
    ''' </summary>
    Public Sub Load_User()
        Try
            TBPM_USERTableAdapter.Fill(Me.BrilaZo.TBPM_USER)
        Catch ex As Exception
            MsgBox("Fehler bei LoadUsers: " & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Fehler:")
        End Try
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Dim result As MsgBoxResult = MsgBox("Wollen Sie den Tabelleninhalt mit den Profil-Dateien wirklich löschen?" & vbCrLf & "Wenn ja müssen Sie auf die Aktualisierung des Jobs warten bis wieder Dateien zur Bearbeitung frei sind.", MsgBoxStyle.YesNo, "Bestätigung erforderlich:")

        If result = MsgBoxResult.Yes Then
            ' Deletes the queued files of every profile, not just the current one. Compare
            ' Button3_Click_2.
            If ClassDatabase.Execute_non_Query("DELETE FROM TBPM_PROFILE_FILES", False) = True Then
                MsgBox("Der Inhalt der Tabelle TBPM_PROFILE_FILES wurde erfolgreich gelöscht!", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    Private Sub cmbObjekttypen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbObjekttypen.SelectedIndexChanged
        ' The formloaded check keeps selection changes raised while the form loads its data from
        ' filling the indexes.
        If formloaded = False Then Return
        If cmbObjekttypen.SelectedIndex = -1 Then Return
        Indexe_eintragen()
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs)
        Dim test1 As String() = _windreamPM.GetIndicesByObjecttype(cmbObjekttypen.Text)
        If test1 IsNot Nothing Then
            For Each can As String In test1
                MsgBox(can & vbCrLf & _windreamPM.GetTypeOfIndex(can))

                Select Case _windreamPM.GetTypeOfIndex(can)
                    Case 4096 + 11    'VEKTORFELD ZAHL
                    Case 4096 + 1     'VEKTORFELD TEXT
                End Select

            Next
        End If
    End Sub

    Private Sub Button3_Click_2(sender As Object, e As EventArgs) Handles Button3.Click
        Dim result As MsgBoxResult = MsgBox("Wollen Sie die Dateien für dieses Profil wirklich entfernen?" & vbCrLf & "Wenn ja müssen Sie auf die Aktualisierung des Jobs warten bis wieder Dateien zur Bearbeitung frei sind.", MsgBoxStyle.YesNo, "Bestätigung erforderlich:")

        If result = MsgBoxResult.Yes Then
            ' Val reads the leading number and CInt truncates it. "12abc" gives PROFIL_ID = 12,
            ' and an empty id gives 0.
            If ClassDatabase.Execute_non_Query("DELETE FROM TBPM_PROFILE_FILES WHERE PROFIL_ID = " & CInt(Val(PROFILGUIDTextBox.Text)), False) = True Then
                MsgBox("Die Dateien zum Profil wurden erfolgreich gelöscht!", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    Private Sub TBPROFILE_USERBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles TBPROFILE_USERBindingSource.CurrentChanged
        ' Hides the save confirmation when another profile-user row becomes current, so it does
        ' not appear to belong to that row.
        lblSaveUser.Visible = False

    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        Dim currentrow As Integer = TBPM_USERDataGridView.CurrentRow.Index
        ' Column 0 of the user grid holds the user id; only positive ids go further.
        Dim UserID As Integer = CType(TBPM_USERDataGridView(0, currentrow).Value, Integer)
        If UserID > 0 Then

            Dim result As MsgBoxResult = MessageBox.Show("Sind Sie sicher dass Sie diesen User löschen wollen?", "Bestätigung erforderlich:", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            ' MessageBox.Show returns a DialogResult. DialogResult.Yes and MsgBoxResult.Yes both
            ' have the value 6, so the comparison holds.
            If result = MsgBoxResult.Yes Then
                Try
                    ' The user is removed by the PRPM_DELETE_USER procedure, with the id joined
                    ' into the text. The list is reloaded only when the call reports success.
                    Dim SQL_CMD As String = " EXEC PRPM_DELETE_USER " & UserID
                    If ClassDatabase.Execute_non_Query(SQL_CMD, True) = True Then
                        Load_User()
                        Load_User()
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error in Delete User: ")
                End Try
            End If
        End If
    End Sub


    Private Sub TabControlFinalIndices_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControlFinalIndices.SelectedIndexChanged
        ' On the SQL-command tab, index 1, the index can be chosen only during an insert session.
        ' An existing row keeps its index name.
        If TabControlFinalIndices.SelectedIndex = 1 Then
            cmbIndexe2.Enabled = False
            If INSERT_ACTIVE = True Then
                cmbIndexe2.Enabled = True
            End If
        End If
    End Sub

    Private Sub btnSaveSQLCommand_Click(sender As Object, e As EventArgs) Handles btnSaveSQLCommand.Click
        ' In insert mode a new SQL-command final index is written with the literal value
        ' "SQL-Command". Otherwise the grid's current row gets the new connection and SQL text.
        If INSERT_ACTIVE = True Then
            ' Connection, SQL text and index are all required before anything is written. Or
            ' evaluates all three, which is harmless for these property reads.
            If cmbConnection.SelectedIndex = -1 Or SQL_COMMANDTextBox.Text = String.Empty Or cmbIndexe2.SelectedIndex = -1 Then
                MsgBox("Bitte wählen Sie eine Connection und definieren einen SQL-Befehl!", MsgBoxStyle.Exclamation)
                Return
            End If
            TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdInsert(PROFILGUIDTextBox.Text, cmbIndexe2.Text, "SQL-Command", Environment.UserName, cmbConnection.SelectedValue, SQL_COMMANDTextBox.Text)
            INSERT_ACTIVE = False
        Else
            ' The id to update comes from column 0 of the grid's current row, the same column used
            ' for deletes.
            Dim currentrow As Integer = TBPM_PROFILE_FINAL_INDEXINGDataGridView.CurrentRow.Index
            Dim IndexID As Integer = CType(TBPM_PROFILE_FINAL_INDEXINGDataGridView(0, currentrow).Value, Integer)
            If IndexID > 0 Then
                TBPM_PROFILE_FINAL_INDEXINGTableAdapter.cmdUpdateSQL(cmbConnection.SelectedValue, SQL_COMMANDTextBox.Text, Environment.UserName, IndexID)
            End If
        End If
        Refresh_Final_indexe()
    End Sub

    Private Sub btnEditor_Click(sender As Object, e As EventArgs) Handles btnEditor.Click
        ' ConID stays 0 when no connection with a positive value is selected. That 0 is both
        ' stored on insert and handed to the designer.
        Dim ConID As Integer = 0
        If cmbConnection.SelectedValue > 0 Then
            ConID = cmbConnection.SelectedValue
        End If

        If INSERT_ACTIVE = True Then
            If cmbIndexe2.SelectedIndex = -1 Then
                MsgBox("Bitte wählen Sie einen Index!", MsgBoxStyle.Exclamation)
                Return
            End If
            ' In insert mode the row is written before the designer opens, which opens that row: the grid is
            ' refilled and the new row (the highest GUID) is loaded as a click on it does.
            TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdInsert(PROFILGUIDTextBox.Text, cmbIndexe2.Text, "SQL-Command", Environment.UserName, ConID, SQL_COMMANDTextBox.Text)
            INSERT_ACTIVE = False
            Refresh_Final_indexe()
            ' Compute returns the largest GUID loaded in the table, Find gives its list position,
            ' and moving Position makes that row current. With GUIDs 7, 9 and 12, row 12, the one
            ' just written, is selected.
            TBPM_PROFILE_FINAL_INDEXINGBindingSource.Position = TBPM_PROFILE_FINAL_INDEXINGBindingSource.Find("GUID", BrilaZo.TBPM_PROFILE_FINAL_INDEXING.Compute("MAX(GUID)", ""))
            TBPM_PROFILE_FINAL_INDEXINGDataGridView_CellClick(TBPM_PROFILE_FINAL_INDEXINGDataGridView, Nothing)
        End If
        ' After an insert this is the new row. Otherwise it is whatever row the user had selected.
        Dim currentrow As Integer = TBPM_PROFILE_FINAL_INDEXINGDataGridView.CurrentRow.Index
        Dim IndexID As Integer = CType(TBPM_PROFILE_FINAL_INDEXINGDataGridView(0, currentrow).Value, Integer)
        If IndexID > 0 Then
            ' The row id, the design type, the SQL text, the connection and the profile id are
            ' stored in ModuleRuntimeVariables just before the modal designer is shown.
            ModuleRuntimeVariables.CURRENT_INDEX_ID = IndexID
            ModuleRuntimeVariables.CURRENT_DESIGN_TYPE = "FINAL_INDEX"
            ModuleRuntimeVariables.CURRENT_SQL_COMAMND = SQL_COMMANDTextBox.Text
            ModuleRuntimeVariables.CURRENT_SQL_CON = ConID
            ModuleRuntimeVariables.CURRENT_ProfilGUID = PROFILGUIDTextBox.Text
            ' ShowDialog blocks until the designer closes, so the reload below sees its changes.
            frmSQL_DESIGNER.ShowDialog()

        End If
        ' Reloads the grid after the designer closes so its changes appear; the row stays current and
        ' is loaded again, so a second click opens it with the designer's changes.
        Refresh_Final_indexe()
        ' Position is found by the IndexID read before the designer opened, so the same row is
        ' selected again even if the reload changed its place in the list.
        TBPM_PROFILE_FINAL_INDEXINGBindingSource.Position = TBPM_PROFILE_FINAL_INDEXINGBindingSource.Find("GUID", IndexID)
        TBPM_PROFILE_FINAL_INDEXINGDataGridView_CellClick(TBPM_PROFILE_FINAL_INDEXINGDataGridView, Nothing)

    End Sub
End Class
End Namespace
