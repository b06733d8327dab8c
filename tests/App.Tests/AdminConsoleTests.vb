' The admin console from the main window, with the optional admin login, and the change of the admin password.
Imports System.Text

Public Class AdminConsoleTests
    Private Shared Function Base64(text As String) As String
        Return Convert.ToBase64String(Encoding.UTF8.GetBytes(text))
    End Function

    <Fact>
    Public Sub The_admin_login_opens_the_console_with_the_stored_password_only()
        ' Switches the admin login on and stores the password in the encoded form that the login
        ' must accept. The Finally at the end turns both columns off again, so tests that follow
        ' open the console without a login.
        Execute("UPDATE TBPM_KONFIGURATION SET ADMIN_SECURITY = 1, ADMIN_PW = '" & Base64("Geheim1") & "' WHERE GUID = 1")
        Try
            Using boxes As New MessageBoxes()
                Dim main = StartProgram()
                Dim designerOpened As Boolean
                ' Both attempts run in one callback. The wrong password must leave the same login
                ' form open, with its error box, so that the second click still reaches it. Once
                ' acts on each form instance a single time, even if the watcher reports it again.
                Dim login = Dialogs.Once(Of frmLoginAdmin)(Sub(f)
                                                       f.txtPW.Text = "falsch"
                                                       f.btnok.PerformClick()
                                                       f.txtPW.Text = "Geheim1"
                                                       f.btnok.PerformClick()
                                                   End Sub)
                ' The designer is only recorded and closed. Reaching it at all proves the second
                ' password was accepted.
                Dim designer = Dialogs.Close(Of frmProfileDesigner)(Sub(f) designerOpened = True)
                ' The watcher has a single handler for every form it sees, so both actions are
                ' chained here. Each one ignores forms that are not of its own type.
                boxes.Forms = Sub(f)
                                  login(f)
                                  designer(f)
                              End Sub
                Try
                    ' The assertions right after this click expect the login and the designer to
                    ' have been handled by the time it returns.
                    main.tstrpbtn_Config.PerformClick()
                    Assert.True(boxes.Shown("Achtung das eingegebene Passwort ist nicht korrekt!"))
                    Assert.True(designerOpened)
                Finally
                    CloseForm(main)
                End Try
            End Using
        Finally
            ' Runs even when an assertion fails, so the stored password and the login switch never
            ' leak into other tests.
            Execute("UPDATE TBPM_KONFIGURATION SET ADMIN_SECURITY = 0, ADMIN_PW = NULL WHERE GUID = 1")
        End Try
    End Sub

    <Fact>
    Public Sub The_admin_password_is_set_from_the_login_and_needs_the_old_one()
        ' no password yet (NULL): the empty old one matches
        Execute("UPDATE TBPM_KONFIGURATION SET ADMIN_PW = NULL WHERE GUID = 1")
        Try
            Using boxes As New MessageBoxes()
                UseStandIn()
                Dim login As New frmLoginAdmin()
                ' Three attempts run in order. The empty old password matches the NULL and sets
                ' Alt1. The wrong old password is refused. Alt1 then sets Neu2. That gives two
                ' success boxes and one error box, as asserted below.
                boxes.Forms = Dialogs.Once(Of frmAdminPasswort)(Sub(f)
                                                            f.txtOld.Text = ""
                                                            f.txtNew.Text = "Alt1"
                                                            f.btnSetNew.PerformClick()
                                                            f.txtOld.Text = "falsch"
                                                            f.txtNew.Text = "Neu2"
                                                            f.btnSetNew.PerformClick()
                                                            f.txtOld.Text = "Alt1"
                                                            f.txtNew.Text = "Neu2"
                                                            f.btnSetNew.PerformClick()
                                                            f.Close()
                                                        End Sub)
                login.Show()
                Try
                    ' Button1 opens frmAdminPasswort, which the handler above then drives.
                    login.Button1.PerformClick()
                    Assert.Equal(2, boxes.Texts.Where(Function(t) t.Contains("Das neue Passwort wurde erfolgreich eingetragen!")).Count())
                    Assert.True(boxes.Shown("Achtung das alte Passwort ist nicht korrekt!"))
                    ' Only the last successful change remains in the table, encoded as Base64.
                    Assert.Equal(Base64("Neu2"), Scalar("SELECT ADMIN_PW FROM TBPM_KONFIGURATION WHERE GUID = 1"))
                Finally
                    CloseForm(login)
                End Try
            End Using
        Finally
            Execute("UPDATE TBPM_KONFIGURATION SET ADMIN_PW = NULL WHERE GUID = 1")
        End Try
    End Sub
End Class

''' <summary>Acting on the program's dialogs from the message box watcher (MessageBoxes.Forms), on their own thread.</summary>
Friend Module Dialogs
    ''' <summary>Acts once on each shown form of type T.</summary>
    Public Function Once(Of T As Form)(act As Action(Of T)) As Action(Of Form)
        ' Holds the forms already handled. Add returns False for a form seen before, so act runs
        ' once per instance even when the watcher reports the form repeatedly. The set lives as
        ' long as the returned handler.
        Dim done As New HashSet(Of Form)
        Return Sub(f)
                   ' The form must be visible. act is queued with BeginInvoke, so it runs on the
                   ' form's own UI thread and not on the watcher's thread.
                   If TypeOf f Is T AndAlso f.Visible AndAlso done.Add(f) Then f.BeginInvoke(New Action(Sub() act(CType(f, T))))
               End Sub
    End Function

    ''' <summary>Closes a shown form of type T, after seen(form), once no message box of its loading is open.</summary>
    Public Function Close(Of T As Form)(seen As Action(Of T)) As Action(Of Form)
        Return Sub(f)
                   ' Waits while any message box is open, judged by the type name MessageBoxForm,
                   ' so a box raised during loading is not cut off. Nothing is remembered, so a
                   ' later report of the same form checks again.
                   If TypeOf f Is T AndAlso f.Visible AndAlso Not Application.OpenForms.Cast(Of Form)().Any(Function(o) o.GetType().Name = "MessageBoxForm") Then
                       f.BeginInvoke(New Action(Sub()
                                                    ' Checked again on the UI thread, because the form
                                                    ' may have closed between queuing and running. For
                                                    ' example, when two reports queue this twice, the
                                                    ' second run does nothing.
                                                    If f.Visible Then
                                                        seen(CType(f, T))
                                                        f.Close()
                                                    End If
                                                End Sub))
                   End If
               End Sub
    End Function
End Module
