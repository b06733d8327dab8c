' Main window of the program: it shows a splash dialog, checks database configuration, user access
' and license state, and lists the current user's profiles that have files. Opening a profile
' hides the window, stores the profile's GUID and name in shared globals and shows the validator
' dialog modally, then shows the window again and reloads the list. A periodic timer reloads the
' list, and a reminder timer shows a tray balloon while the last load found profiles. On close the
' user is logged out and the window size and position are saved to settings.
Namespace CALDATOR
Public Class frmMain
    ''' <summary>
    ''' The splash dialog is modal, so it must be closed before InitializeComponent builds the
    ''' form's controls.
    ''' </summary>
    Public Sub New()
        Dim MySPLASH As frmSplash
        MySPLASH = New frmSplash()
        MySPLASH.ShowDialog()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private _windreamPM As ClassPMWindream
    Dim UserLoggedin As Integer = 0
    ''' <summary>
    ''' Counts the items added by the last LoadProfile_PM run and also serves as the index of the
    ''' next ListView item; TimerReminder_Tick reads it.
    ''' </summary>
    Dim PROFILE_COUNT As Integer = 0


    ''' <summary>
    ''' The logout and the layout save are in separate Try blocks, so a failed database logout still
    ''' lets the size and position be saved.
    ''' </summary>
    Private Sub frmProfiles_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Me.TBPM_USERTableAdapter.cmdLoginOut(False, System.Environment.MachineName, System.Environment.UserName)
            ClassLogger.Add("## ProcessManager beendet - " & Now, False)
            ClassLogger.Add("", False)
        Catch ex As Exception
            ClassLogger.Add("### Fehler bei LogOut", True)
            ClassLogger.Add("### Fehler: " & ex.Message, True)
        End Try
        Try
            My.Settings.frmMainSize = Me.Size
            My.Settings.frmMainPosition = Me.Location
            My.Settings.Save()
        Catch ex As Exception
            ClassLogger.Add("Error in Save FormLayout: " + ex.Message, True)
        End Try
    End Sub

    Private Sub frmProfiles_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.F12
                frmLicense.ShowDialog()

        End Select
    End Sub
    ''' <summary>
    ''' The order of steps matters: configuration check, culture, connection strings, user and
    ''' license check, profile list, timers, then layout restore.
    ''' </summary>
    Private Sub frmProfiles_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        tslblVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        ' The configuration dialog opens before Refresh_ConnectionString, so a connection entered
        ' there can be picked up by the adapters.
        If ERROR_STATE = "NO DB-CONNECTION" Or ERROR_STATE = "FAILED DBCONNECTION" Then
            MsgBox("Bitte hinterlegen Sie die Datenbankverbindung in der Konfiguration!", MsgBoxStyle.Critical, "Fehlende Konfiguration:")
            frmKonfig.ShowDialog()
        End If

        Try
            ' On an English UI the shared index names switch to English values before any profile
            ' is opened.
            If Globalization.CultureInfo.CurrentUICulture.ThreeLetterISOLanguageName = "eng" Then
                ClassLogger.Add("## CurrentUICulture.Name: " & Globalization.CultureInfo.CurrentUICulture.Name, False)
                IDX_DMS_ERSTELLT = "DMS Created"
                IDX_DMS_ERSTELLT_ZEIT = "DMS Created Time"
                My.Settings.Save()
            End If
        Catch ex As Exception
            MessageBox.Show("Fehler bei Laden der CurrentUICulture-Info!", "Achtung:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        If Refresh_ConnectionString() = True Then
            Try
                tslblLicenses.Text = "Anzahl Lizenzen: " & LICENSE_COUNT
                ' Me.Close does not leave this method, so the steps after this block still run
                ' after the close is requested.
                If ERROR_STATE = "NO USER" Then
                    MsgBox("Achtung: Sie sind nicht für die Nutzung von ProcessManager freigegeben!" & vbCrLf & "Bitte setzen Sie sich mit dem Systembetreuer in Verbindung!", MsgBoxStyle.Critical, "Achtung:")
                    Me.Close()
                Else
                    ClassLogger.Add(">> Username: " & Environment.UserName, False)
                    ' An expired license closes the form for non-admins only; admins keep access
                    ' to the application.
                    If LICENSE_EXPIRED = True Then
                        If Not USER_IS_ADMIN Then
                            Me.Close()
                        End If
                    End If
                    If USER_IS_ADMIN Then
                        tstrpbtn_Config.Visible = True
                    Else
                        tstrpbtn_Config.Visible = False
                    End If
                    tslblUserLoggedin.Text = "Anzahl User eingeloggt: " & USERCOUNT_LOGGED_IN
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fehler bei User Check:")
            End Try

            Try
                tsstlblUser.Text = Environment.UserName
                LoadProfile_PM()
            Catch ex As Exception
                MsgBox("Fehler bei Laden des Formulars: " & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Achtung:")
            End Try

            ' This applies only when the configured viewer is "uviewer" and no UniversalViewer
            ' path is set.
            If UniversalViewer = "" And Viewer = "uviewer" Then
                MsgBox("Definieren Sie wo UniversalViewer abgelegt wurde!", MsgBoxStyle.Critical, "Fehlende Konfiguration")
                frmKonfig.ShowDialog()
            End If
            Timer.Start()
            Check_Timer_Notification()
        End If

        Try
            ' The saved position is restored only when both coordinates are positive, so (0, 150)
            ' or (-8, 20) leaves the default location in place. The size is restored whenever it
            ' is non-empty.
            If Not My.Settings.frmMainPosition.IsEmpty Then
                If My.Settings.frmMainPosition.X > 0 And My.Settings.frmMainPosition.Y > 0 Then Me.Location = My.Settings.frmMainPosition
            End If
            If Not My.Settings.frmMainSize.IsEmpty Then
                Me.Size = My.Settings.frmMainSize
            End If
        Catch ex As Exception
            ClassLogger.Add("Error in Load FormLayout: " + ex.Message, True)
        End Try

    End Sub
    Public Sub Check_Timer_Notification()
        ' The setting is in minutes. For example, 5 gives 5 * 60000 = 300000 ms. Zero disables the
        ' reminder.
        If Not My.Settings.IntervallReminder = 0 Then
            TimerReminder.Stop()
            TimerReminder.Interval = My.Settings.IntervallReminder * 60000
            TimerReminder.Start()
        Else
            TimerReminder.Enabled = False
            TimerReminder.Stop()
        End If
    End Sub
    ''' <summary>
    ''' All five adapters are pointed at the same connection string. The function returns False
    ''' after a message box if assignment fails. It has no declared return type, so it returns
    ''' Object.
    ''' </summary>
    Public Function Refresh_ConnectionString()
        Try
            Me.TBPM_KONFIGURATIONTableAdapter.Connection.ConnectionString = ModuleMySettings.MyConnectionString
            Me.TBPM_PROFILETableAdapter.Connection.ConnectionString = ModuleMySettings.MyConnectionString
            Me.TBPM_USERTableAdapter.Connection.ConnectionString = ModuleMySettings.MyConnectionString
            Me.VWPM_PROFILE_USERTableAdapter.Connection.ConnectionString = ModuleMySettings.MyConnectionString
            Me.TBPM_PROFILE_FILESTableAdapter.Connection.ConnectionString = ModuleMySettings.MyConnectionString

            Return True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fehler bei Refresh_ConnectionString:")
            Return False
        End Try
    End Function
    Sub LoadProfile_PM()
        Try
            ' The list is skipped while the main window is hidden or the profile designer is open,
            ' so Timer ticks during validation do not refill it.
            If Me.Visible And Not frmProfileDesigner.Visible Then
                PROFILE_COUNT = 0
                VWPM_PROFILE_USERTableAdapter.FillByActive(BrilaZo.VWPM_PROFILE_USER, Environment.UserName)
                Dim datatable As DataTable = BrilaZo.Tables("VWPM_PROFILE_USER")
                If LogErrorsOnly = False Then
                    ClassLogger.Add("", False)
                End If
                ListViewProfile.Items.Clear()
                ' An empty result hides the list and warns the user. Because this runs on every
                ' timer tick, the warning can repeat.
                If datatable.Rows.Count > 0 Then
                    ListViewProfile.Visible = True
                    For Each datarow As DataRow In datatable.Rows
                        'FileCount

                        Dim fileCount As Integer = TBPM_PROFILE_FILESTableAdapter.cmdGet_Anzahl(datarow.Item("PROFIL_ID"))
                        ' Only profiles with at least one file are listed, and PROFILE_COUNT
                        ' counts only those. For example, rows A (3 files), B (0), C (2) give
                        ' items 0 and 1 and PROFILE_COUNT = 2, so the index always matches the
                        ' item just added.
                        If fileCount > 0 Then
                            ' Image 0 marks an active profile and image 1 any other profile.
                            Dim imagekey As Integer = If(datarow.Item("Active"), 0, 1)
                            ListViewProfile.Items.Add(datarow.Item("TITLE").ToString, imagekey)
                            ListViewProfile.Items(PROFILE_COUNT).SubItems.Add(fileCount)
                            ' Sub-item 2 holds the profile ID, which Load_Profil reads back as the
                            ' GUID.
                            ListViewProfile.Items(PROFILE_COUNT).SubItems.Add(datarow.Item("PROFIL_ID").ToString)
                            PROFILE_COUNT += 1
                        Else
                            ClassLogger.Add(">> Keine Dateien für Profil '" & datarow.Item("TITLE").ToString & "' vorhanden!!", False)
                        End If
                    Next
                Else
                    ClassLogger.Add(" >> KEINE PROFILE FÜR USER: '" & Environment.UserName & "' hinterlegt?!", False)
                    MsgBox("KEINE PROFILE FÜR USER: '" & Environment.UserName & "' hinterlegt", MsgBoxStyle.Exclamation, "Achtung:")
                    ListViewProfile.Visible = False
                End If
            End If

        Catch ex As Exception
            ClassLogger.Add("LoadProfile_PM - Fehler: " & ex.Message, True)
            MsgBox("Fehler LoadProfile_PM - Fehler: " & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Achtung:")
        End Try

    End Sub
    Private Function file_exists(ByVal _file As String)
        Try
            ' Any exception is reported and treated as a missing file, so callers only ever see
            ' True or False.
            If System.IO.File.Exists(_file) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox("Fehler in Funktion bei file_exists - Fehler: " & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Achtung:")
            Return False
        End Try

    End Function

    Private Sub ListViewProfile_DoubleClick(sender As Object, e As System.EventArgs) Handles ListViewProfile.DoubleClick
        Load_Profil()
    End Sub
    Public Sub Load_Profil()
        ' With no selection the window simply hides, reappears and reloads.
        Me.Visible = False
        Dim I As Integer
        For I = 0 To ListViewProfile.SelectedItems.Count - 1
            ' Each selected item is processed in turn. Its profile ID becomes the current GUID,
            ' and the name is fetched by that GUID before the validator opens modally, so the next
            ' selection waits until the previous validator closes.
            CURRENT_ProfilGUID = Me.ListViewProfile.SelectedItems(I).SubItems(2).Text
            CURRENT_ProfilName = ClassDatabase.Execute_Scalar("SELECT NAME FROM TBPM_PROFILE WHERE GUID = " & CURRENT_ProfilGUID, ModuleMySettings.MyConnectionString, False)

            My.Settings.Save()
            frmValidator.ShowDialog()
        Next
        ' The window is made visible before the reload because LoadProfile_PM does nothing while
        ' the window is hidden.
        Me.Visible = True
        LoadProfile_PM()
    End Sub

    Private Sub tsbtnStartValidation_Click(sender As System.Object, e As System.EventArgs) Handles tsbtnStartValidation.Click
        Load_Profil()
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            frmKonfig.ShowDialog()
            ' After the configuration dialog closes, connection strings, the profile list and the
            ' reminder interval are reapplied so edited settings take effect at once.
            Refresh_ConnectionString()
            LoadProfile_PM()
            Check_Timer_Notification()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden Grundeinstellungen:")
        End Try

    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick

        ' Double-clicking the tray icon restores a window hidden while validating.
        Me.BringToFront()
        Me.Visible = True

    End Sub

    Private Sub Timer_Tick(sender As System.Object, e As System.EventArgs) Handles Timer.Tick
        ' This reload is skipped while the window is hidden or the designer is open.
        LoadProfile_PM()
    End Sub


    Private Sub NotifyIcon1_Click(sender As Object, e As System.EventArgs) Handles NotifyIcon1.Click
        Me.BringToFront()
        Me.Visible = True
    End Sub


    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles tstrpbtn_Config.Click
        Dim AdminSecurity As Boolean = False
        ' The stored admin-security flag decides whether an admin login dialog is shown first or
        ' the profile designer opens directly. The list is reloaded afterwards in either case.
        AdminSecurity = Me.TBPM_KONFIGURATIONTableAdapter.cmdGetAdminSecurity().Value
        If AdminSecurity = True Then
            frmLoginAdmin.ShowDialog()
        Else
            frmProfileDesigner.ShowDialog()
        End If

        LoadProfile_PM()
    End Sub

    Private Sub ToolStripButton2_Click_1(sender As System.Object, e As System.EventArgs) Handles tsbtnrefresh.Click
        LoadProfile_PM()
    End Sub

    Private Sub ToolStripButton2_Click_2(sender As System.Object, e As System.EventArgs)
        frmAdminPasswort.ShowDialog()
    End Sub

    Private Sub ToolStripButton2_Click_3(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        frmAbout.ShowDialog()
    End Sub

    Private Sub TimerReminder_Tick(sender As System.Object, e As System.EventArgs) Handles TimerReminder.Tick
        If PROFILE_COUNT > 0 Then
            ' The balloon is requested for 30000 ms and shows only when the last list load counted
            ' at least one profile with files.
            NotifyIcon1.ShowBalloonTip(30000, "Validation-Reminder", "Sie haben unerledigte Dokumente in Ihrem Verantwortungsbereich.", ToolTipIcon.Info)
        End If
    End Sub
End Class
End Namespace
