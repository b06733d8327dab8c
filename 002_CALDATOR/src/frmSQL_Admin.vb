' Lets an administrator run ad-hoc SQL against the database in MyConnectionString. Text beginning
' with "select" is fetched through ClassDatabase.Return_Datatable and shown in a grid. Anything
' else runs as a non-query after a Yes/No confirmation. The SQL can be typed or loaded from a
' file, and on load the connection string is shown with its password masked.
Imports System.Data.SqlClient
Namespace CALDATOR
Public Class frmSQL_Admin
    Private Sub btnrunSQL_Click(sender As Object, e As EventArgs) Handles btnrunSQL.Click
        'handles SELECT-statement for Testing:
        If txtSQL.Text <> "" Then
            'SELECT-Statement:
            If txtSQL.Text.ToLower.StartsWith("select") Then
                Dim dt As DataTable = ClassDatabase.Return_Datatable(txtSQL.Text, False)
                ' The prefix check is case-insensitive. A Nothing result leaves the current tab
                ' and data unchanged; otherwise tab page 1 shows the rows through BindingSource1.
                If Not dt Is Nothing Then
                    'show Data:
                    XtraTabControl1.SelectedTabPageIndex = 1
                    BindingSource1.DataSource = dt
                End If
            Else
                'Confirm the statement by User to execute:
                Dim response = MsgBox("Bitte bestätigen Sie das Ausführen des SQL-Befehls?", MsgBoxStyle.YesNo, "Bestätigung erforderlich:")
                Select Case response
                    Case MsgBoxResult.Yes
                        'execute the statement!
                        Try
                            Me.Cursor = Cursors.WaitCursor
                            Using con As New SqlConnection(MyConnectionString)
                            Dim cmd As SqlCommand

                            con.Open()
                            cmd = New SqlCommand(txtSQL.Text, con)
                            ' The affected-row count returned here is not used.
                            cmd.ExecuteNonQuery()
                            MsgBox("Der SQL-Befehl wurde erfolgreich ausgeführt!", MsgBoxStyle.Information, "Erfolgsmeldung:")
                            con.Close()
                            End Using
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Datenbank-Connect:")
                        End Try
                        ' This is reached after both success and a caught error, so the wait
                        ' cursor is reset either way.
                        Me.Cursor = Cursors.Default
                End Select
            End If
        End If
    End Sub
    Public Sub Load_ConString(constr As String)
        'Load Connectionstring:
        Dim mybuilder As New SqlConnectionStringBuilder
        mybuilder.ConnectionString = MyConnectionString
        ' An empty password is skipped because String.Replace throws on an empty search string.
        ' Otherwise every occurrence is masked, e.g. Password=abc becomes Password=XXXXX.
        If mybuilder.Password.Length > 0 Then
            constr = constr.Replace(mybuilder.Password, "XXXXX")
        End If
        TextBox1.Text = constr
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            With OpenFileDialog1
                .Title = "Wählen Sie bitte die SQL-File:"
                If .ShowDialog = DialogResult.OK Then
                    Dim strFileName As String = .FileName
                    'Read SQL-File:
                    Dim objWriter As New IO.StreamReader(strFileName)
                    ' The file's contents replace the editor text but are not run until btnrunSQL
                    ' is clicked.
                    txtSQL.Text = objWriter.ReadToEnd
                    objWriter.Close()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei open-File:")
        End Try
    End Sub

    Private Sub frmSQL_Admin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' load ConnectionString:
        Load_ConString(MyConnectionString)

    End Sub

    Private Sub txtSQL_KeyPress_1(sender As Object, e As KeyPressEventArgs) Handles txtSQL.KeyPress
        ' Ctrl+A arrives in KeyPress as character code 1. Marking it handled keeps it out of the
        ' text while all text is selected.
        If e.KeyChar = Convert.ToChar(1) Then
            DirectCast(sender, TextBox).SelectAll()
            e.Handled = True

        End If
    End Sub
End Class
End Namespace
