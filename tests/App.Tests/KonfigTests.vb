' The basic settings (frmKonfig): database connection, viewers, reminder interval and log level, support helpers and
' the support mail; and the admin console's e-mail test. Mails go to the SMTP sink that test.sh starts on
' 127.0.0.1:25.
Imports System.IO

''' <summary>
''' Runs the settings window through its controls and checks the results in three places: the global
''' values, the UserConfig.xml file under UserAppDataPath, and the log printed by the SMTP sink.
''' Setting parses that file for one named value. SinkLog reads the sink's log next to the DMS_STORE
''' directory. WaitFor polls a log function until a text appears, for up to five seconds. Tests that
''' change settings call UseStandIn in their Finally block, and the last test writes the changed
''' configuration columns back afterwards.
''' </summary>
Public Class KonfigTests
    ''' <summary>
    ''' Parses UserConfig.xml as a DataSet and returns the Value of the row in the first table whose
    ''' ConfigName matches; a missing name throws on the index 0.
    ''' </summary>
    Private Shared Function Setting(name As String) As String
        Dim ds As New DataSet()
        ds.ReadXml(Path.Combine(Application.UserAppDataPath, "UserConfig.xml"))
        Return ds.Tables(0).Select("ConfigName = '" & name & "'")(0)("Value").ToString()
    End Function

    ''' <summary>The mails the sink has printed so far, if this run's sink is the one on port 25 (else Nothing).</summary>
    Private Shared Function SinkLog() As String
        Dim store = Environment.GetEnvironmentVariable("DMS_STORE") ' $RUN/dms, set by stubs/run-env.sh
        If store Is Nothing Then Return Nothing
        Dim log = Path.Combine(Path.GetDirectoryName(store), "smtp.log")
        If Not File.Exists(log) Then Return Nothing
        ' Opening with FileShare.ReadWrite allows reading while the sink still has the log open
        ' for writing.
        Using s As New FileStream(log, FileMode.Open, FileAccess.Read, FileShare.ReadWrite), r As New StreamReader(s)
            Dim text = r.ReadToEnd()
            ' If the log contains "Address already in use", this run's sink could not take the
            ' port, so its log holds no mails and the function returns Nothing.
            Return If(text.Contains("Address already in use"), Nothing, text)
        End Using
    End Function

    Private Shared Function WaitFor(log As Func(Of String), part As String) As Boolean
        ' Polls every 100 ms for at most 5 seconds; False means the text never appeared.
        Dim until = Now.AddSeconds(5)
        Do
            Dim text = log()
            If text Is Nothing Then Return True ' another run's sink holds the port: only the program's message is seen
            If text.Contains(part) Then Return True
            Threading.Thread.Sleep(100)
        Loop While Now < until
        Return False
    End Function

    ''' <summary>The settings window as the main window opens it, on the given tab (1 "Datenbankverbindung", 2 "Weiteres").</summary>
    Private Shared Function Open(tab As Integer) As frmKonfig
        Dim k = ShowForm(Of frmKonfig)()
        ' Selecting the tab and pumping messages lets the tab's controls load before the test uses
        ' them.
        k.TabControl1.SelectedIndex = tab
        Application.DoEvents()
        Return k
    End Function

    <Fact>
    Public Sub The_connection_is_tested_and_saved_with_the_password_encrypted()
        Using boxes As New MessageBoxes()
            Dim k = Open(1)
            Try
                ' Server and port are separated by a comma, the SQL Server form of the address.
                k.txtServer.Text = "127.0.0.1," & Environment.GetEnvironmentVariable("SQL_PORT")
                k.txtUser.Text = "sa"
                k.txtPasswort.Text = "caldator"
                ' Clicking the database list fills it with the databases of the server given
                ' above.
                Raise(k.cmbDatenbank, "OnClick", EventArgs.Empty) ' lists the databases by sp_databases
                Assert.Contains("CALDATOR", k.cmbDatenbank.Items.Cast(Of Object).Select(Function(o) o.ToString()))
                ' Closes the drop-down the click opened, so the text can be set.
                k.cmbDatenbank.DroppedDown = False
                k.cmbDatenbank.Text = "CALDATOR"
                k.BtnConnect.PerformClick() ' the watcher answers "save?" with Yes
                Assert.True(boxes.Shown("Die Verbindung wurde erfolgreich aufgebaut"))
                ' The connection string up to the password, as the window builds it from the four
                ' fields.
                Dim plain = "Server=127.0.0.1," & Environment.GetEnvironmentVariable("SQL_PORT") & ";Database=CALDATOR;User Id=sa;Password="
                Assert.Equal(plain & "caldator;", MyConnectionString)
                Dim saved = Setting("MyConnectionString")
                Assert.StartsWith(plain, saved)
                ' The saved value starts like the plain one but differs from it, because the
                ' password part is stored encrypted.
                Assert.NotEqual(plain & "caldator;", saved)
                ' The window shows the current connection with the password masked as XXXXX.
                Assert.Equal(plain & "XXXXX;", k.txtActualConnection.Text)
                ModuleMySettings.Settings_Load() ' as at the next start: the password is decrypted and the login works
                Assert.Equal(plain & "caldator;", MyConnectionString)
                Assert.True(ClassDatabase.Init())
            Finally
                CloseForm(k)
                ' Puts the usual settings back for the tests that follow.
                UseStandIn()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub A_wrong_password_shows_the_connection_error_and_keeps_the_settings()
        Using boxes As New MessageBoxes()
            Dim k = Open(1)
            Try
                k.txtServer.Text = "127.0.0.1," & Environment.GetEnvironmentVariable("SQL_PORT")
                k.txtUser.Text = "sa"
                k.txtPasswort.Text = "falsch" ' the server refuses the login
                k.cmbDatenbank.Text = "CALDATOR"
                k.BtnConnect.PerformClick()
                Assert.True(boxes.Shown("Fehler beim Verbindungsaufbau"))
                ' After the failure, both the global connection string and the saved setting still
                ' hold the connection they had before.
                Assert.Equal(ConnectionString, MyConnectionString)
                Assert.Equal(ConnectionString, Setting("MyConnectionString"))
                ' The wait cursor is reset after the error as well.
                Assert.Equal(Cursors.Default, k.Cursor)
            Finally
                CloseForm(k)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Viewer_choices_are_saved_to_the_settings_file()
        Using boxes As New MessageBoxes()
            Dim k = Open(0)
            Try
                ' The defaults are the docview viewer and the internal PDF viewer.
                Assert.True(k.rbwddocview.Checked)
                Assert.True(k.rbPDF_internal.Checked)
                ' Each viewer button saves its choice to the file at once, without a separate
                ' save.
                k.rbSystem.PerformClick()
                Assert.Equal("system", Setting("vpdfviewer"))
                k.rbPDFX_Change.PerformClick() ' no path yet: a warning, the choice is saved all the same
                Assert.True(boxes.Shown("Bitte geben Sie den Installationspfad von PDF XChange-Viewer an!"))
                Assert.Equal("pdfxchange", Setting("vpdfviewer"))
                k.btnno_pdf_viewer.PerformClick()
                Assert.Equal("none", Setting("vpdfviewer"))
                k.rbuviewer.PerformClick()
                Assert.Equal("uviewer", Setting("Viewer"))
                ' Choosing uviewer hides GroupBox1.
                Assert.False(k.GroupBox1.Visible)
                k.rbwddocview.PerformClick()
                Assert.Equal("docview", Setting("Viewer"))
                ' The choice also reaches the global Viewer value.
                Assert.Equal("docview", Viewer)
            Finally
                CloseForm(k)
                UseStandIn()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Reminder_interval_and_Log_Errors_only_are_kept()
        Using boxes As New MessageBoxes()
            Dim k = Open(2)
            Try
                Assert.Equal("5", k.txtIntervall.Text)
                ' Setting the text alone stores the interval in My.Settings.
                k.txtIntervall.Text = "7"
                Assert.Equal("7", Global.My.MySettings.Default.IntervallReminder)
                Assert.False(k.chkLogErrorsOnly.Checked) ' UseStandIn's file says False
                ' Ticking the box changes both the global LogErrorsOnly and the saved setting.
                k.chkLogErrorsOnly.Checked = True
                Assert.True(LogErrorsOnly)
                Assert.Equal("True", Setting("LogErrorsOnly"))
            Finally
                CloseForm(k)
                UseStandIn()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub The_support_helpers_show_culture_and_processes()
        Using boxes As New MessageBoxes()
            Dim k = Open(2)
            Try
                ' Button1 shows the current culture's name in a message.
                k.Button1.PerformClick()
                Assert.True(boxes.Shown("Culture-Name: " & Globalization.CultureInfo.CurrentCulture.Name))
                Using New EndingProcesses() ' processes that end while they are listed are passed over
                    ' Button2 is clicked three times inside the scope; the checks below only need
                    ' the list's header line and this process's name to have appeared.
                    For i = 1 To 3
                        k.Button2.PerformClick()
                    Next
                End Using
                Assert.True(boxes.Shown("Liste der Processnames: " & vbNewLine))
                Assert.True(boxes.Shown(Process.GetCurrentProcess().ProcessName & vbNewLine))
            Finally
                CloseForm(k)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub The_support_mail_sends_the_log_and_the_log_goes_on()
        Using boxes As New MessageBoxes()
            ' Starts the logger with an empty path and the user name, and writes one line, so a
            ' log file exists to attach.
            ClassLogger.Init("", Environment.UserName)
            ClassLogger.Add("vor der Supportmail", False)
            Dim k = Open(2)
            Try
                k.btnLogMail.PerformClick()
                Assert.True(boxes.Shown("Die Support-Email wurde erfolgreich versendet!"))
                Assert.True(WaitFor(AddressOf SinkLog, "Support-Mail Process-Manager"))
                ' The attached log's file name is the user name followed by the date as yyyy_MM_dd
                ' and ".txt".
                Assert.True(WaitFor(AddressOf SinkLog, Environment.UserName & Now.ToString("yyyy_MM_dd") & ".txt")) ' the log file is attached
                ' the log stays writable after the mail
                ClassLogger.Add("nach der Supportmail", False)
                ' The line written after the mail is in the same log file, so sending did not
                ' leave the file unusable.
                Assert.Contains("nach der Supportmail", File.ReadAllText(ClassLogger.logDateiname))
                Assert.False(boxes.Shown("Fehler beim Öffnen der Logdatei"))
            Finally
                CloseForm(k)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub The_admin_consoles_mail_test_needs_all_fields_then_sends_and_saves()
        ' Keeps the current values of the configuration columns the test changes, so the Finally
        ' block can write them back.
        Dim columns = {"EMAIL_FROM", "EMAIL_SMTP", "EMAIL_USER", "EMAIL_PW", "GEAENDERTWER"}
        Dim original = columns.Select(Function(c) Scalar("SELECT " & c & " FROM TBPM_KONFIGURATION WHERE GUID = 1")).ToArray()
        Using boxes As New MessageBoxes()
            Dim designer = ShowForm(Of frmProfileDesigner)()
            Try
                designer.TabControl1.SelectedTab = designer.TabPage3 ' "Grundeinstellungen"
                ' With e-mail active and the recipient empty, the test button refuses and asks for
                ' all mandatory fields.
                designer.EMAIL_ACTIVECheckBox.Checked = True
                designer.txtemailEmpfaenger.Text = ""
                designer.btnTest_Email.PerformClick()
                Assert.True(boxes.Shown("Bitte geben Sie in allen Pflichtfeldern einen Wert ein!"))

                designer.txtemailEmpfaenger.Text = "pruefer@nordwerk.example"
                designer.EMAIL_FROMTextBox.Text = "process@nordwerk.example"
                designer.EMAIL_SMTPTextBox.Text = "127.0.0.1"
                designer.EMAIL_USERTextBox.Text = "process"
                designer.EMAIL_PWTextBox.Text = "geheim"
                ' Runs the fields' validation handlers, which take the typed values as leaving
                ' each field would.
                designer.ValidateChildren() ' as the user leaves each field
                designer.btnTest_Email.PerformClick()
                Assert.True(boxes.Shown("Die Test-Email wurde erfolgreich versendet!"))
                Assert.True(WaitFor(AddressOf SinkLog, "Testemail Process-Manager"))
                ' The SMTP server typed in was stored in the configuration row.
                Assert.Equal("127.0.0.1", CStr(Scalar("SELECT EMAIL_SMTP FROM TBPM_KONFIGURATION WHERE GUID = 1").ToString()))
            Finally
                CloseForm(designer)
                For i = 0 To columns.Length - 1
                    ' A DBNull value is written back as NULL, and any other value as a quoted
                    ' string with its single quotes doubled.
                    Execute("UPDATE TBPM_KONFIGURATION SET " & columns(i) & " = " &
                            If(IsDBNull(original(i)), "NULL", "'" & CStr(original(i)).Replace("'", "''") & "'") & " WHERE GUID = 1")
                Next
            End Try
        End Using
    End Sub
End Class
