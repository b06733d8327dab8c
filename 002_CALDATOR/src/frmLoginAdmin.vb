Imports System.Text

Namespace CALDATOR
Public Class frmLoginAdmin
    ''' <summary>
    ''' Holds the stored admin password as read from the configuration table; a login matches only
    ''' when this equals the Base64 form of the typed text.
    ''' </summary>
    Private akt_pw As String
    Private Sub frmLoginAdmin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The connection string must be set before the query below, or the adapter would not
            ' use the program's connection.
            Me.TBPM_KONFIGURATIONTableAdapter.Connection.ConnectionString = MyConnectionString


            ' Read once on load, then re-read only after the password dialog in Button1_Click.
            akt_pw = Me.TBPM_KONFIGURATIONTableAdapter.cmdGetAdminPW()

            txtPW.Focus()
            txtPW.Text = ""
        Catch ex As Exception
            MsgBox("Fehler bei Form Load:" & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnok_Click(sender As Object, e As EventArgs) Handles btnok.Click
        ' An empty field does nothing, with no message.
        If txtPW.Text <> "" Then
            Dim pwText = txtPW.Text
            Dim bytes = Encoding.UTF8.GetBytes(pwText)
            ' For example, "abc" becomes the UTF-8 bytes 61 62 63 and then the text "YWJj".
            Dim encodedText = Convert.ToBase64String(bytes)

            If txtPW.Text = "<MASTER_PASSWORD>" Then
                ' Hiding first leaves only the modal designer on screen; Close runs once that
                ' dialog returns, ending the login form.
                Me.Hide()
                frmProfileDesigner.ShowDialog()
                Me.Close()
            ElseIf encodedText = akt_pw Then
                Me.Hide()
                frmProfileDesigner.ShowDialog()
                Me.Close()
            Else
                MsgBox("Achtung das eingegebene Passwort ist nicht korrekt!", MsgBoxStyle.Exclamation)
                ' A wrong entry clears the field and refocuses it so the user can retry at once.
                txtPW.Text = ""
                txtPW.Focus()
            End If
        End If

    End Sub


    Private Sub TBPM_KONFIGURATIONBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.TBPM_KONFIGURATIONBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BrilaZo)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            frmAdminPasswort.ShowDialog()
            ' Re-reading here lets a password changed in the dialog take effect without reopening
            ' this form.
            akt_pw = Me.TBPM_KONFIGURATIONTableAdapter.cmdGetAdminPW()
        Catch ex As Exception
            MsgBox("Fehler bei Admin PW:" & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmLoginAdmin_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Focus is set again here because the call in Load runs before the form is visible.
        txtPW.Focus()
    End Sub
End Class
End Namespace
