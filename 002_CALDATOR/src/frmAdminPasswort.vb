Namespace CALDATOR
Public Class frmAdminPasswort
    ''' <summary>
    ''' Stored admin password in Base64 form, read on load and reread after each change, for
    ''' comparison with the Base64 of what the user types.
    ''' </summary>
    Private akt_pw As String

    Private Sub frmAdminPasswort_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection string must be set before any adapter command runs.
            Me.TBPM_KONFIGURATIONTableAdapter.Connection.ConnectionString = MyConnectionString
            akt_pw = Me.TBPM_KONFIGURATIONTableAdapter.cmdGetAdminPW()
            btnSetNew.Enabled = True
        Catch ex As Exception
            MsgBox("Fehler bei Form Load:" & vbNewLine & ex.Message, MsgBoxStyle.Critical)
            ' Disabling the button means no change can be attempted when the stored value failed
            ' to load.
            btnSetNew.Enabled = False
        End Try
    End Sub

    Private Sub btnSetNew_Click(sender As System.Object, e As System.EventArgs) Handles btnSetNew.Click
        Dim strPwOld As String = txtOld.Text
        Dim ebyte() As Byte = System.Text.Encoding.UTF8.GetBytes(strPwOld)
        ' The typed text goes to UTF-8 bytes, then Base64, e.g. "abc" becomes bytes 61 62 63, then
        ' "YWJj", the same form as the stored value.
        Dim strPwOldCheck As String = Convert.ToBase64String(ebyte)

        ' Case-sensitive exact string match, so an empty old field only matches if the stored
        ' value is empty too.
        If strPwOldCheck = akt_pw Then
            Dim strPwNew As String = txtNew.Text
            ebyte = System.Text.Encoding.UTF8.GetBytes(strPwNew)
            Dim strPwNewSET As String = Convert.ToBase64String(ebyte)

            Me.TBPM_KONFIGURATIONTableAdapter.cmdSetAdminPW(strPwNewSET)
            MsgBox("Das neue Passwort wurde erfolgreich eingetragen!", MsgBoxStyle.Information)
            ' Rereading keeps a second change in the same session checked against the newly stored
            ' value.
            akt_pw = Me.TBPM_KONFIGURATIONTableAdapter.cmdGetAdminPW()
        Else
            MsgBox("Achtung das alte Passwort ist nicht korrekt!", MsgBoxStyle.Exclamation)
            txtOld.Focus()
            txtOld.Text = ""
        End If
    End Sub

End Class
End Namespace
