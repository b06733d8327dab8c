' Fills the about dialog from the assembly's metadata when it loads. It closes on OK and hands a
' fixed web address to the system when the link is clicked.
Namespace CALDATOR
Public NotInheritable Class frmAbout

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Zur in Eigenschaften des Assemblys {0} eingebetteten Informationen zugreifen

        '  Titel
        Dim ApplicationTitle As String
        ' An empty assembly title falls back to the assembly name without its extension.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("Information zu: {0}", ApplicationTitle)

        '  Versionsnummer
        Me.lblProduktname.Text = My.Application.Info.ProductName
        ' Shows the full four-part assembly version.
        Me.lblVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)


        '  Firmenname
        Me.lblCompanyName.Text = My.Application.Info.CompanyName

        '  Beschreibungstext
        Me.txtDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The link is marked visited before Process.Start passes the address to the shell's
        ' default handler.
        Me.LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.dormeria.example")
    End Sub
End Class
End Namespace
