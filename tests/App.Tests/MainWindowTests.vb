' The main window's other jobs: the first start without settings, the reminder balloon, restoring from the tray
' icon, the settings button, the about box and the licence dialog.
Imports System.IO
Imports System.Reflection

''' <summary>
''' Starts the main window in several situations and checks what the user would see. The message
''' boxes and the windows it opens are watched through the Forms callback of a MessageBoxes scope.
''' Each callback picks out its window by type and visibility, handles it once, and queues its
''' script or its Close with BeginInvoke, so the script runs from the window's own message loop
''' while the call that opened the window waits. Most tests start with StartProgram; the first
''' builds frmMain itself after deleting the settings file. Tests that change settings or globals
''' put them back in their Finally blocks.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub A_first_start_asks_for_the_connection_saves_it_and_starts()
        Dim config = Path.Combine(Application.UserAppDataPath, "UserConfig.xml")
        Dim seen As New HashSet(Of Form)
        Try
            UseStandIn()
            ' UseStandIn is called before the delete, and the file is deleted after it, so the
            ' start finds no settings file at all.
            File.Delete(config) ' a new machine: no settings file yet
            ' Empty globals, as at a first start with nothing configured.
            MyConnectionString = ""
            ERROR_STATE = ""
            Using boxes As New MessageBoxes()
                Dim databases As New List(Of String)
                boxes.Forms = Sub(f)
                                  Dim k = TryCast(f, frmKonfig)
                                  ' The HashSet lets each settings window be handled only once, on
                                  ' its first visible sighting.
                                  If k Is Nothing OrElse Not k.Visible OrElse Not seen.Add(k) Then Return
                                  ' The first settings window is the one the splash opens.
                                  If seen.Count = 1 Then ' the splash's dialog: the user enters and saves the connection
                                      k.BeginInvoke(New Action(Sub()
                                                                   k.txtServer.Text = "127.0.0.1," & Environment.GetEnvironmentVariable("SQL_PORT")
                                                                   k.txtUser.Text = "sa"
                                                                   k.txtPasswort.Text = "caldator"
                                                                   Raise(k.cmbDatenbank, "OnClick", EventArgs.Empty)
                                                                   databases.AddRange(k.cmbDatenbank.Items.Cast(Of Object).Select(Function(o) o.ToString()))
                                                                   k.cmbDatenbank.DroppedDown = False
                                                                   k.cmbDatenbank.Text = "CALDATOR"
                                                                   ' The watcher answers the save question, so the
                                                                   ' connection is written to the new settings file.
                                                                   k.BtnConnect.PerformClick()
                                                                   k.Close()
                                                               End Sub))
                                  Else ' the main window asks again, as written (ERROR_STATE stays)
                                      ' The second settings window is closed unchanged.
                                      k.BeginInvoke(New Action(AddressOf k.Close))
                                  End If
                              End Sub
                Dim main As New frmMain()
                main.Show()
                ' The whole start sequence, including both settings windows, runs in Show and this
                ' DoEvents.
                Application.DoEvents()
                Try
                    Assert.True(boxes.Shown("No Databaseconnection configured"))
                    Assert.Contains("CALDATOR", databases)
                    Assert.True(boxes.Shown("Die Verbindung wurde erfolgreich aufgebaut"))
                    ' saved with the password encrypted; the start went on with the connection
                    Dim ds As New DataSet()
                    ds.ReadXml(config)
                    Dim saved = ds.Tables(0).Select("ConfigName = 'MyConnectionString'")(0)("Value").ToString()
                    Assert.StartsWith("Server=127.0.0.1,", saved)
                    ' The file holds the password only in encrypted form, while the global
                    ' connection string holds it in plain text.
                    Assert.DoesNotContain("Password=caldator;", saved)
                    Assert.Contains("Password=caldator;", MyConnectionString)
                    ' Exactly two settings windows came up during the start.
                    Assert.Equal(2, seen.Count)
                    ' The start went on to mark the current user as logged in.
                    Assert.True(CBool(Scalar("SELECT LOGGED_IN FROM TBPM_USER WHERE USERNAME = '" & Environment.UserName & "'")))
                    Assert.Equal("Anzahl Lizenzen: 0", main.tslblLicenses.Text)
                Finally
                    CloseForm(main)
                End Try
            End Using
        Finally
            ERROR_STATE = ""
            UseStandIn()
        End Try
    End Sub

    <Fact>
    Public Sub The_reminder_shows_a_balloon_when_documents_wait_and_the_tray_icon_restores_the_window()
        ' Puts every profile file into an open, active, not-in-work state, so documents are
        ' waiting.
        Execute("UPDATE TBPM_PROFILE_FILES SET EDIT = 0, IN_WORK = 0, ACTIVE = 1")
        Using boxes As New MessageBoxes()
            Dim balloons As New List(Of String)
            boxes.Forms = Sub(f)
                              ' The balloon is found by its type name; its private string fields
                              ' are joined with " | " to get the title and the text.
                              If f.GetType().Name = "BalloonWindow" AndAlso f.Visible Then
                                  ' The list is locked because the polling loop below reads it.
                                  SyncLock balloons
                                      balloons.Add(String.Join(" | ", From fi In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                                                                      Where fi.FieldType Is GetType(String) Select CStr(fi.GetValue(f))))
                                  End SyncLock
                              End If
                          End Sub
            Dim main = StartProgram()
            Try
                ' the interval comes from My.Settings.IntervallReminder in minutes (default 5)
                Assert.True(main.TimerReminder.Enabled)
                ' The default interval of 5 minutes is 300000 ms.
                Assert.Equal(5 * 60000, main.TimerReminder.Interval)
                ' 0.01 minutes is 0.6 seconds.
                Global.My.MySettings.Default.IntervallReminder = CStr(0.01) ' under a second, so the test sees the reminder
                ' Reads the interval again from the settings.
                main.Check_Timer_Notification()
                Dim shown = Function()
                                SyncLock balloons
                                    Return balloons.Any(Function(b) b.Contains("Validation-Reminder") AndAlso b.Contains("Sie haben unerledigte Dokumente"))
                                End SyncLock
                            End Function
                ' Pumps messages for at most 10 seconds until a balloon with the reminder title
                ' and text is seen.
                Dim until = Now.AddSeconds(10)
                While Now < until AndAlso Not shown()
                    Application.DoEvents()
                End While
                Assert.True(shown())

                ' hidden in the tray, a click on the icon brings the window back
                main.Visible = False
                ' Both a single click and a double click on the tray icon make the hidden window
                ' visible again.
                Raise(main.NotifyIcon1, "OnClick", EventArgs.Empty)
                Assert.True(main.Visible)
                main.Visible = False
                Raise(main.NotifyIcon1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                Assert.True(main.Visible)
            Finally
                ' Puts My.Settings back to its defaults, undoing the short interval.
                Global.My.MySettings.Default.Reset()
                CloseForm(main)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub The_settings_button_opens_the_settings_and_then_lists_the_profiles_again()
        Using boxes As New MessageBoxes()
            Dim opened As New List(Of Form)
            boxes.Forms = Sub(f)
                              ' Records each settings or validator window once and closes it as
                              ' soon as it is visible.
                              If (TypeOf f Is frmKonfig OrElse TypeOf f Is frmValidator) AndAlso f.Visible AndAlso Not opened.Contains(f) Then
                                  opened.Add(f)
                                  f.BeginInvoke(New Action(AddressOf f.Close))
                              End If
                          End Sub
            Dim main = StartProgram()
            Try
                ' Selecting a profile does not start it, so no validator window may open.
                main.ListViewProfile.Items(0).Selected = True ' a profile chosen, not started
                main.ToolStripButton1.PerformClick() ' "Grundeinstellungen", closed again at once
                ' Only the settings window opened.
                Assert.IsType(Of frmKonfig)(Assert.Single(opened))
                ' No "keine weiteren Dateien" message came up after the settings window closed.
                Assert.False(boxes.Shown("keine weiteren Dateien"))
                Assert.True(main.Visible)
            Finally
                CloseForm(main)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub The_about_box_shows_the_assembly_information()
        Using boxes As New MessageBoxes()
            Dim texts As New List(Of String)
            boxes.Forms = Sub(f)
                              Dim about = TryCast(f, frmAbout)
                              ' Only the first visible about box is read and closed.
                              If about Is Nothing OrElse Not about.Visible OrElse texts.Count > 0 Then Return
                              texts.Add(about.Text)
                              texts.Add(about.lblVersion.Text)
                              ' Closes the about box through its OK button.
                              about.BeginInvoke(New Action(AddressOf about.OKButton.PerformClick))
                          End Sub
            Dim main = StartProgram()
            Try
                main.ToolStripButton2.PerformClick() ' the info icon; returns when the about box is closed
                Dim app = GetType(frmAbout).Assembly
                ' The caption holds the assembly title and the label holds the assembly version.
                Assert.Equal({"Information zu: " & app.GetCustomAttribute(Of AssemblyTitleAttribute)().Title, "Version " & app.GetName().Version.ToString()}, texts)
            Finally
                CloseForm(main)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub F12_opens_the_licence_dialog_whose_refusing_licence_server_ends_in_the_programs_messages()
        ' The licence count before the test, compared again at the end.
        Dim before = Scalar("SELECT LIZENZEN FROM TBPM_KONFIGURATION WHERE GUID = 1")
        Using boxes As New MessageBoxes()
            Dim opened = 0
            boxes.Forms = Sub(f)
                              Dim lic = TryCast(f, frmLicense)
                              ' The licence window is handled only once.
                              If lic Is Nothing OrElse Not lic.Visible OrElse opened > 0 Then Return
                              opened += 1
                              lic.BeginInvoke(New Action(Sub()
                                                             ' A wrong password comes first, then the code's own
                                                             ' literal.
                                                             lic.txtPW.Text = "falsch"
                                                             lic.btnPW_check.PerformClick()
                                                             lic.txtPW.Text = "<ADMIN_PASSWORD>" ' the literal as the code holds it
                                                             lic.btnPW_check.PerformClick()
                                                             ' Five new licences and three profiles are
                                                             ' requested.
                                                             lic.txtNewlizences.Text = "5"
                                                             lic.txtProfile.Text = "3"
                                                             lic.btnnewLicenses.PerformClick()
                                                             lic.Close()
                                                         End Sub))
                          End Sub
            Dim main = StartProgram()
            Try
                ' F12 is sent through the key-up handler.
                Raise(main, "OnKeyUp", New KeyEventArgs(Keys.F12))
                Assert.Equal(1, opened)
                Assert.True(boxes.Shown("Das eingegebene Passwort stimmt nicht überein!"))
                ' The licence server refuses both the display of the licence and the creation of a
                ' key.
                Assert.True(boxes.Shown("Fehler bei Licensemanager:")) ' showing the licence: refused
                Assert.True(boxes.Shown("Fehler bei New Licenses:")) ' making a key: refused, nothing stored
                ' The licence count in the configuration is unchanged.
                Assert.Equal(before, Scalar("SELECT LIZENZEN FROM TBPM_KONFIGURATION WHERE GUID = 1"))
            Finally
                CloseForm(main)
            End Try
        End Using
    End Sub
End Class
