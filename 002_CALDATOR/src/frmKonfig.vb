' Settings window for the database connection, the document and PDF viewer executables and
' logging. Each choice is written at once through SaveMySettingsValue into shared values such as
' Viewer, vpdfviewer, MyConnectionString and UniversalViewer, which the rest of the program reads.
' Load fills the controls from those values and, when a connection string exists, fills the
' configuration table through the table adapter. Shown then sets the PDF viewer radio buttons and
' raises formshown. The PDF radio handlers save only once formshown is True, so setting buttons
' during start-up does not write the settings back.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Diagnostics

Namespace CALDATOR
Public Class frmKonfig
    ''' <summary>
    ''' Used only by the log mail button.
    ''' </summary>
    Private email As New ClassEmail
    ''' <summary>
    ''' Stays False until the Shown event, so the PDF viewer handlers ignore the Checked changes
    ''' made while the form is still starting.
    ''' </summary>
    Private formshown As Boolean = False

    ''' <summary>
    ''' Lets the user pick the viewer executable, shows the path and saves it under
    ''' "UniversalViewer" straight away; Cancel leaves both unchanged.
    ''' </summary>
    Private Sub btnuniversalview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnuniversalview.Click
        With Me.OpenFileDialog1
            .Filter = "Viewer.Exe|*.exe"
            .FilterIndex = 1
            .Title = "Pfad zu Universal Viewer.exe:"

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.txtUniversalViewer.Text = .FileName
                Call SaveMySettingsValue("UniversalViewer", Me.txtUniversalViewer.Text)
            End If
        End With
    End Sub

    Private Sub frmKonfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            ' Any value other than "uviewer" selects the second button. rbuviewer_CheckedChanged
            ' has no formshown check, so a change made here can already save Viewer during load.
            If Viewer = "uviewer" Then
                rbuviewer.Checked = True
            Else
                Me.rbwddocview.Checked = True
            End If

            ' With no stored connection, the second tab (index 1) is brought forward so the user
            ' lands on the connection fields, and the table is not filled because there is nothing
            ' to connect with.
            If MyConnectionString = String.Empty Then
                Me.TabControl1.SelectedIndex = 1
                Load_ConString("")
            Else
                Load_ConString(MyConnectionString)
                ' The adapter must get the connection string before Fill, or it would query with
                ' whatever string it was built with.
                Me.TBPM_KONFIGURATIONTableAdapter.Connection.ConnectionString = MyConnectionString
                Me.TBPM_KONFIGURATIONTableAdapter.Fill(Me.BrilaZo.TBPM_KONFIGURATION)
            End If

            ' On first use a default path under the startup folder is set and saved, so later
            ' loads find a value.
            If UniversalViewer = String.Empty Then
                UniversalViewer = Application.StartupPath & "\programs\Universal Viewer\Viewer.exe"
                Call SaveMySettingsValue("UniversalViewer", UniversalViewer)
            End If

            Me.txtUniversalViewer.Text = UniversalViewer
            txtUniversalViewer.Text = UniversalViewer
            txtpdfxchange.Text = PDFXChangeViewer
            txtSumatra.Text = SumatraViewer
            chkLogErrorsOnly.Checked = LogErrorsOnly
            txtpdfxchange.Text = PDFXChangeViewer

        Catch ex As Exception
            ' Any failure, including a failed Fill, ends the load here, and the controls after the
            ' failing line keep their designer values.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Formload Grundkonfig:")
        End Try
    End Sub

    ''' <summary>
    ''' Both branches save, so unchecking also writes "docview". Choosing "uviewer" hides GroupBox1
    ''' and clears the two external PDF buttons.
    ''' </summary>
    Private Sub rbuviewer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbuviewer.CheckedChanged
        If rbuviewer.Checked = True Then
            Viewer = "uviewer"
            txtUniversalViewer.Text = UniversalViewer
            GroupBox1.Visible = False
            rbSumatra.Checked = False
            rbPDFX_Change.Checked = False
        Else
            Viewer = "docview"
            GroupBox1.Visible = True
        End If
        Call SaveMySettingsValue("Viewer", Viewer)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnpdfxchange.Click
        With Me.OpenFileDialog1
            .Filter = "PDFXCview.Exe|*.exe"
            .FilterIndex = 1
            .Title = "Pfad zu PDF XChange Viewer.exe:"

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.txtpdfxchange.Text = .FileName
                Call SaveMySettingsValue("PDFXChangeViewer", Me.txtpdfxchange.Text)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills the database list by running sp_databases on the server. The trusted variant names no
    ''' database, while the SQL login variant passes the current combo text as the database.
    ''' </summary>
    Private Sub cmbDatenbank_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDatenbank.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim sqlb As New System.Data.SqlClient.SqlConnectionStringBuilder
            sqlb.DataSource = txtServer.Text
            sqlb.IntegratedSecurity = False
            sqlb.UserID = txtUser.Text
            sqlb.Password = txtPasswort.Text

            Dim strCon As String

            If Me.chkbxUserAut.Checked = True Then
                strCon = "Data Source=" & txtServer.Text & ";Trusted_Connection=True;"
            Else
                strCon = "Server=" & txtServer.Text & ";Database=" & Me.cmbDatenbank.Text & ";User Id=" & txtUser.Text & ";Password=" & txtPasswort.Text & ";"
            End If

            Dim Conn As New SqlConnection(strCon)
            Conn.Open()
            Dim Command As New SqlCommand("sp_databases", Conn)
            Command.CommandType = CommandType.StoredProcedure

            Dim Reader As SqlDataReader = Command.ExecuteReader

            ' With no rows the old list is kept and the drop-down is not opened.
            If Reader.HasRows Then
                Me.cmbDatenbank.Items.Clear()
                While Reader.Read()
                    Me.cmbDatenbank.Items.Add(Reader("Database_Name"))
                End While
                Me.cmbDatenbank.DroppedDown = True
            End If
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Datenbank-Connect:")
        End Try
        ' Runs after both the success and the error path, so the wait cursor is always reset.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Tests the entered connection by opening and closing it, then asks whether to keep it. The
    ''' trusted variant uses Windows login and ignores the user and password boxes.
    ''' </summary>
    Private Sub BtnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConnect.Click
        Dim strCon As String

        Try
            If Me.chkbxUserAut.Checked = True Then
                strCon = "Data Source=" & txtServer.Text & ";Initial Catalog=" & Me.cmbDatenbank.Text & ";Trusted_Connection=True;"
            Else
                strCon = "Server=" & txtServer.Text & ";Database=" & Me.cmbDatenbank.Text & ";User Id=" & txtUser.Text & ";Password=" & txtPasswort.Text & ";"
            End If

            Dim Conn As New SqlConnection(strCon)
            Me.Cursor = Cursors.WaitCursor
            Conn.Open()
            Conn.Close()
            Me.Cursor = Cursors.Default

            Dim antwort As MsgBoxResult

            antwort = MessageBox.Show("Die Verbindung wurde erfolgreich aufgebaut!" & vbNewLine & "Möchten Sie diese Verbindung nun in der Anwendung speichern?", "Erfolgsmeldung:", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            ' DialogResult.Yes and MsgBoxResult.Yes both have the value 6, so the MessageBox
            ' answer compares correctly here.
            If antwort = MsgBoxResult.Yes Then
                ' The in-memory string keeps the plain password and is set before
                ' ClassDatabase.Init is called.
                MyConnectionString = strCon
                Call ClassDatabase.Init()

                ' For a SQL login the string that is saved carries the ClassEncryption output in
                ' place of the typed password, while MyConnectionString keeps the plain one.
                If Me.chkbxUserAut.Checked = False Then
                    Dim enc As New ClassEncryption("<ENCRYPTION_KEY>")
                    Dim encypt As String = enc.EncryptData(txtPasswort.Text)
                    Dim decypt As String = encypt
                    strCon = "Server=" & txtServer.Text & ";Database=" & Me.cmbDatenbank.Text & ";User Id=" & txtUser.Text & ";Password=" & decypt & ";"
                End If

                Call SaveMySettingsValue("MyConnectionString", strCon)
                My.Settings.Save()
                ' Shows the in-memory string with its password masked, then reloads the
                ' configuration table through the new connection.
                Load_ConString(MyConnectionString)

                Me.TBPM_KONFIGURATIONTableAdapter.Connection.ConnectionString = MyConnectionString
                Me.TBPM_KONFIGURATIONTableAdapter.Fill(Me.BrilaZo.TBPM_KONFIGURATION)

            End If
        Catch ex As Exception
            ' Needed because an exception from Open skips the reset after Close.
            Me.Cursor = Cursors.Default
            MsgBox("Fehler beim Verbindungsaufbau: " & vbNewLine & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnSumatra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSumatra.Click
        With Me.OpenFileDialog1
            .Filter = "SumatraPDF.exe|*.exe"
            .FilterIndex = 1
            .Title = "Pfad zu SumatraPDF.exe:"

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.txtSumatra.Text = .FileName
                Call SaveMySettingsValue("SumatraViewer", Me.txtSumatra.Text)
            End If
        End With
    End Sub

    ''' <summary>
    ''' formshown is set first, so selecting a button here runs its handler, which saves the same
    ''' value again. For "internal" that handler also clears both path boxes. For "sumatra" an empty
    ''' path gets a default that is shown but not saved. An unknown value changes no button.
    ''' </summary>
    Private Sub frmKonfig_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        formshown = True
        Select Case vpdfviewer
            Case "internal"
                rbPDF_internal.Checked = True
            Case "none"
                rbPDFX_Change.Checked = False
                rbSumatra.Checked = False
            Case "pdfxchange"
                rbPDFX_Change.Checked = True
                rbSumatra.Checked = False
            Case "sumatra"
                rbPDFX_Change.Checked = False
                rbSumatra.Checked = True
                If SumatraViewer = String.Empty Then
                    SumatraViewer = Application.StartupPath & "\programs\SumatraPDF\SumatraPDF.exe"
                    txtSumatra.Text = SumatraViewer
                End If
            Case "system"
                rbSystem.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' An empty path only triggers a warning; the choice is saved regardless.
    ''' </summary>
    Private Sub rbPDFX_Change_CheckedChanged(sender As Object, e As EventArgs) Handles rbPDFX_Change.CheckedChanged
        If rbPDFX_Change.Checked = True And formshown = True Then
            If PDFXChangeViewer = String.Empty Then
                MsgBox("Bitte geben Sie den Installationspfad von PDF XChange-Viewer an!", MsgBoxStyle.Exclamation)
            End If
            vpdfviewer = "pdfxchange"
            Call SaveMySettingsValue("vpdfviewer", vpdfviewer)
        End If
    End Sub

    Private Sub rbSumatra_CheckedChanged(sender As Object, e As EventArgs) Handles rbSumatra.CheckedChanged
        If rbSumatra.Checked = True And formshown = True Then
            vpdfviewer = "sumatra"
            Call SaveMySettingsValue("vpdfviewer", vpdfviewer)
        End If
    End Sub

    ''' <summary>
    ''' Clears every PDF button and both path boxes on screen, but saves only vpdfviewer = "none";
    ''' the stored path settings stay as they were.
    ''' </summary>
    Private Sub btnno_pdf_viewer_Click(sender As Object, e As EventArgs) Handles btnno_pdf_viewer.Click
        vpdfviewer = "none"
        Call SaveMySettingsValue("vpdfviewer", vpdfviewer)
        rbPDF_internal.Checked = False
        rbPDFX_Change.Checked = False
        txtpdfxchange.Text = ""
        rbSumatra.Checked = False
        txtSumatra.Text = ""
        rbSystem.Checked = False
    End Sub

    ''' <summary>
    ''' Integrated login needs no user or password, so those boxes are locked while it is checked.
    ''' </summary>
    Private Sub chkbxUserAut_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxUserAut.CheckedChanged
        If Me.chkbxUserAut.Checked = True Then
            Me.txtPasswort.Enabled = False
            Me.txtUser.Enabled = False
        Else
            Me.txtPasswort.Enabled = True
            Me.txtUser.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Sends the log mail through ClassEmail with fixed text, subject, sender, server and account
    ''' values. The two trailing flags mean whatever ClassEmail defines them to mean.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogMail.Click
        email.Send_Log_Mail("<b> Log-/SupportMail von Process-Manager Nordwerk.</b> <p>", "Support-Mail Process-Manager", "support@nordwerk.example", "mail.nordwerk.example", "support@nordwerk.example", "<MAIL_PASSWORD>", "support@nordwerk.example", False, True)
    End Sub

    Private Sub TBPM_KONFIGURATIONBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TBPM_KONFIGURATIONBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BrilaZo)
    End Sub

    ''' <summary>
    ''' Diagnostic message that shows the current culture and UI culture names with their
    ''' three-letter language codes.
    ''' </summary>
    Private Sub Button1_Click_3(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("Culture-Name: " & System.Globalization.CultureInfo.CurrentCulture.Name &
               vbNewLine & "Culture-ThreeLetterISOLanguageName: " & System.Globalization.CultureInfo.CurrentCulture.ThreeLetterISOLanguageName &
               vbNewLine & "CurrentUICulture-Name: " & System.Globalization.CultureInfo.CurrentUICulture.Name &
               vbNewLine & "CurrentUICulture-ThreeLetterISOLanguageName: " & System.Globalization.CultureInfo.CurrentUICulture.ThreeLetterISOLanguageName)
    End Sub

    Private Sub rbSystem_CheckedChanged(sender As Object, e As EventArgs) Handles rbSystem.CheckedChanged
        If rbSystem.Checked = True And formshown = True Then
            vpdfviewer = "system"
            Call SaveMySettingsValue("vpdfviewer", vpdfviewer)
        End If
    End Sub

    ''' <summary>
    ''' Lists the names of all running processes except "svchost". message starts as Nothing, which
    ''' VB concatenation treats as an empty string.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim proc As Process
        Dim plist() As Process
        Dim message As String
        plist = Process.GetProcesses
        For Each proc In plist
            Try
                If proc.ProcessName <> "svchost" Then
                    message = message & proc.ProcessName & vbNewLine
                End If
            Catch ex As InvalidOperationException
                ' Mono reads the name only now: a process that has ended since GetProcesses is passed over
            End Try
        Next
        MsgBox("Liste der Processnames: " & vbNewLine & message, MsgBoxStyle.Information)
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs)
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Selecting the built-in viewer unchecks the other buttons and clears the path boxes before
    ''' saving. Only vpdfviewer is saved; the path settings are left untouched.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles rbPDF_internal.CheckedChanged
        If rbPDF_internal.Checked = True And formshown = True Then
            vpdfviewer = "internal"
            rbPDFX_Change.Checked = False
            txtpdfxchange.Text = ""
            rbSumatra.Checked = False
            txtSumatra.Text = ""
            rbSystem.Checked = False
            Call SaveMySettingsValue("vpdfviewer", vpdfviewer)
        End If
    End Sub

    ''' <summary>
    ''' For display only. If a non-empty string contains "Password", the password parsed by
    ''' SqlConnectionStringBuilder is replaced by XXXXX wherever that text occurs. For example,
    ''' "Server=s;Database=d;User Id=u;Password=abc;" shows as "...Password=XXXXX;".
    ''' </summary>
    Sub Load_ConString(ByVal constr As String)
        If constr <> "" And constr.Contains("Password") Then
            Dim sqlb As New System.Data.SqlClient.SqlConnectionStringBuilder
            sqlb.ConnectionString = MyConnectionString
            If sqlb.Password <> "" Then constr = constr.Replace(sqlb.Password, "XXXXX")
        End If
        Me.txtActualConnection.Text = constr
    End Sub

    ''' <summary>
    ''' Marks the link as visited and opens the support page with the shell's default handler.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.nordwerk.example/Support")
    End Sub

    ''' <summary>
    ''' Opens the per-user application data folder in the shell.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        System.Diagnostics.Process.Start(Application.UserAppDataPath)
    End Sub

    ''' <summary>
    ''' Opens the path given by ClassLogger.DateiSpeicherort with its default shell handler.
    ''' </summary>
    Private Sub btnopenlog_Click(sender As Object, e As EventArgs) Handles btnopenlog.Click
        System.Diagnostics.Process.Start(ClassLogger.DateiSpeicherort)
    End Sub

    ''' <summary>
    ''' Saves everything My.Settings currently holds on every text change, so each keystroke writes
    ''' the settings file.
    ''' </summary>
    Private Sub txtIntervall_TextChanged(sender As Object, e As EventArgs) Handles txtIntervall.TextChanged
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Updates the shared flag and saves it. This also runs when Load sets Checked from
    ''' LogErrorsOnly, which writes the same value back.
    ''' </summary>
    Private Sub chkLogErrorsOnly_CheckedChanged(sender As Object, e As EventArgs) Handles chkLogErrorsOnly.CheckedChanged
        LogErrorsOnly = chkLogErrorsOnly.Checked
        Call SaveMySettingsValue("LogErrorsOnly", chkLogErrorsOnly.Checked)
    End Sub

End Class
End Namespace
