Namespace CALDATOR
Public Class frmLicense
    ''' <summary>
    ''' Holds the license manager that encodes and decodes keys; Refresh_Licence replaces it with a
    ''' new instance on each call, so btnnewLicenses_Click can only encode once a refresh has run,
    ''' and otherwise its Try block catches the failure.
    ''' </summary>
    Public _lizenzManager As DLLLicenseManager.ClassLicenseManager


    Private Sub btnPW_check_Click(sender As Object, e As EventArgs) Handles btnPW_check.Click
        ' An empty entry is ignored without any message.
        If txtPW.Text <> "" Then
            If txtPW.Text = "<ADMIN_PASSWORD>" Then
                grbBoxlicense.Visible = True
                ' Passing False loads and shows the stored license without the success message.
                Refresh_Licence(False)
                lblPW.Visible = False
                txtPW.Visible = False
                btnPW_check.Visible = False
            Else
                grbBoxlicense.Visible = False
                MsgBox("Das eingegebene Passwort stimmt nicht überein!", MsgBoxStyle.Critical, "Falsche Eingabe:")
                txtPW.Text = ""
                txtPW.Focus()
            End If
        End If
    End Sub

    Private Sub btnnewLicenses_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnnewLicenses.Click
        Try
            ' Both the license count and the profile are required; otherwise the click does
            ' nothing.
            If txtNewlizences.Text <> "" And txtProfile.Text <> "" Then
                Dim newLicense As String

                ' The payload is count#validity#profile, the same order that Refresh_Licence
                ' splits back into indexes 0, 1 and 2.
                newLicense = _lizenzManager.EncodeLicenseKey(txtNewlizences.Text & "#" & dtp_Gültigkeit.Text & "#" & txtProfile.Text, "<LICENSE_KEY_SECRET>")

                txtlicensekey.Text = newLicense
                ' Saves the new key to the configuration table together with the current Windows
                ' user name.
                TBPM_KONFIGURATIONTableAdapter.CmdUpdateLizenz(Environment.UserName, newLicense)

                ' Reads the just-saved key back from the database, so the form shows what was
                ' actually stored.
                Refresh_Licence(True)

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei New Licenses:")
        End Try
    End Sub

    Public Sub Refresh_Licence(Neu As Boolean)
        Try

            _lizenzManager = New DLLLicenseManager.ClassLicenseManager("<LICENSE_KEY_SECRET>", "")

            Dim iID_LICENCE As Integer
            Dim original_LIZENCSESN As String
            original_LIZENCSESN = TBPM_KONFIGURATIONTableAdapter.cmdGetLizenz()

            Dim InfoLicense As Object


            InfoLicense = _lizenzManager.DecodeLicenseKey(original_LIZENCSESN)
            Dim strarrLicense() As String = InfoLicense.ToString.Split("#")

            If original_LIZENCSESN <> "" Then
                ' Converts the first field to Integer; a non-numeric value throws and ends in the
                ' catch below.
                iID_LICENCE = strarrLicense(0)
            Else
                ' With no stored key the count becomes 0, but fields 1 and 2 are still read below.
                iID_LICENCE = "0"
            End If

            'Informationen
            dtp_Gültigkeit.Value = strarrLicense(1)
            txtProfile.Text = strarrLicense(2)

            ' The profile is also copied into LICENSE_PROFILES, not only into the text box.
            LICENSE_PROFILES = strarrLicense(2)

            lblAktuelleLizenzen.Text = "Aktuelle Anzahl Lizenzen: " & iID_LICENCE

            If Neu = True Then
                ' The success message appears only for a new key whose count is above zero.
                If iID_LICENCE > 0 Then
                    MsgBox("Die Lizenz wurde aktualisiert!", MsgBoxStyle.Information, "Erfolgsmeldung:")
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fehler bei Licensemanager:")
        End Try

    End Sub

    Private Sub frmLicense_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Sets the adapter's connection before any license read or write runs.
            Me.TBPM_KONFIGURATIONTableAdapter.Connection.ConnectionString = MyConnectionString


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fehler bei Formular Load:")
        End Try
    End Sub


End Class
End Namespace
