' Manages saved database connection records in the TBPM_CONNECTION table. A table adapter loads
' them into a grid, the chosen database type reshapes the input fields, and the user can test a
' connection built from those fields, then insert, save or delete records. The formloaded flag is
' set only once the form is shown, so the type-change handler does not rearrange fields during
' startup. A test builds a provider-specific string (SqlClient for MS-SQL, the Oracle managed
' client for ORACLE), then opens and closes a connection; other types only show a notice. Tests,
' inserts and deletes refill the grid afterwards.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Oracle.ManagedDataAccess.Client

Namespace CALDATOR
Public Class frmConnection
    ''' <summary>
    ''' Stays False until Shown fires, so selection changes raised while the form loads and binds
    ''' fall into the Else branch and only hide the three input boxes.
    ''' </summary>
    Private formloaded As Boolean = False

    Private Sub cmbDbArt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDbArt.SelectedIndexChanged
        If cmbDbArt.SelectedIndex <> -1 And formloaded = True Then

            ' Resets both options before every case; only MS-SQL shows the Windows-auth box again
            ' and only ORACLE the no-TNS box. Unchecking also fires Chckwin_aut_CheckedChanged,
            ' which blanks the user id and password.
            Chckwin_aut.Visible = False
            Chckwin_aut.Checked = False
            chkOR_ohne_TNS.Visible = False

            ' Compares against the literal item texts; an item matching no case keeps the field
            ' layout left by the reset above.
            Select Case cmbDbArt.SelectedItem
                Case "MS-SQL"
                    txtDatasource1.Visible = True
                    txtUserId.Visible = True
                    txtPassword.Visible = True
                    lblDataSource.Text = "SQL-Server (IP oder Name):"
                    lblDataSource.Visible = True
                    txtDatasource1.ReadOnly = False
                    txtDatasource1.Text = ""
                    btnMdbLocation.Visible = False
                    btnMdbLöschen.Visible = False
                    lblUserId.Visible = True
                    lblUserId.Text = "UserId:"
                    lblPassword.Visible = True
                    lblPassword.Text = "Passwort:"
                    lblDatasource2.Visible = True
                    lblDatasource2.Text = "Datenbank:"
                    txtDatasource2.Visible = True
                    Chckwin_aut.Visible = True
                    btnCheck_Con.Visible = True
                Case "ORACLE"
                    txtDatasource1.Visible = True
                    txtUserId.Visible = True
                    txtPassword.Visible = True
                    lblDataSource.Text = "Host (IP-Adresse):"
                    txtDatasource1.ReadOnly = False
                    txtDatasource1.BackColor = SystemColors.Window
                    txtDatasource1.Text = ""
                    btnMdbLocation.Visible = False
                    btnMdbLöschen.Visible = False
                    lblUserId.Text = "UserId:"
                    lblPassword.Text = "Passwort:"
                    lblDatasource2.Text = "SID:"
                    lblDatasource2.Visible = True
                    txtDatasource2.Visible = True
                    chkOR_ohne_TNS.Visible = True
                    btnCheck_Con.Visible = True
                    MsgBox("Bitte beachten Sie das Auswahllisten aktuell nur mit MS-SQl möglich sind", MsgBoxStyle.Information)

                Case "ODBC"
                    txtDatasource1.Visible = True
                    txtUserId.Visible = True
                    txtPassword.Visible = True
                    lblDataSource.Text = "DSN*:"
                    txtDatasource1.ReadOnly = False
                    txtDatasource1.BackColor = SystemColors.Window
                    txtDatasource1.Text = ""
                    btnMdbLocation.Visible = False
                    btnMdbLöschen.Visible = False
                    lblUserId.Text = "UserId:"
                    lblPassword.Text = "Passwort:"
                    lblDatasource2.Visible = False
                    txtDatasource2.Visible = False
                    MsgBox("Bitte beachten Sie das Auswahllisten aktuell nur mit MS-SQl möglich sind", MsgBoxStyle.Information)

                Case "Ole (Access)"
                    txtDatasource1.Visible = True
                    txtUserId.Visible = True
                    txtPassword.Visible = True
                    lblDataSource.Text = ".mdb Datei*:"
                    ' For Access the path box is read-only and tinted Info, so the path is
                    ' expected to come from btnMdbLocation rather than typing.
                    txtDatasource1.ReadOnly = True
                    txtDatasource1.BackColor = SystemColors.Info
                    txtDatasource1.Text = ""
                    btnMdbLocation.Visible = True
                    btnMdbLöschen.Visible = True
                    lblUserId.Text = "UserId:"
                    lblPassword.Text = "Passwort:"
                    lblDatasource2.Visible = False
                    txtDatasource2.Visible = False
            End Select
        Else
            txtDatasource1.Visible = False
            txtUserId.Visible = False
            txtPassword.Visible = False
        End If
    End Sub
    Private Sub btnCheck_Con_Click(sender As Object, e As EventArgs) Handles btnCheck_Con.Click
        'Test Connectionstring:

        Try
            ' Without a selected database type nothing is tested and the grid is not refilled.
            If cmbDbArt.SelectedIndex <> -1 Then
                Dim sqlStr As String

                Select Case cmbDbArt.SelectedItem

                    Case "MS-SQL"

                        ' Windows auth yields a trusted connection keyed by Data Source and
                        ' Initial Catalog, otherwise an SQL login. Example: server "srv1",
                        ' database "db" and user "u" give "Server=srv1;Database=db;User
                        ' Id=u;Password=...;".
                        If Chckwin_aut.Checked = True Then
                            sqlStr = "Data Source=" & txtDatasource1.Text & ";" &
                                     "Initial Catalog=" & txtDatasource2.Text & ";" &
                                     "Trusted_Connection=True;"
                        Else
                            sqlStr = "Server=" & txtDatasource1.Text & ";" &
                                    "Database=" & txtDatasource2.Text & ";" &
                                    "User Id=" & txtUserId.Text & ";" &
                                    "Password=" & txtPassword.Text & ";"
                        End If

                        Dim con As SqlConnection = New SqlConnection(sqlStr)
                        ' The open itself is the test; a failure throws to the outer Catch, so the
                        ' success message and the settings save run only on success.
                        con.Open()
                        con.Close()

                        Me.Cursor = Cursors.Default
                        MsgBox("Die Verbindung wurde erfolgreich aufgebaut!", MsgBoxStyle.Information, "Erfolg:")
                        My.Settings.Save()

                    Case "ORACLE"

                        ' Holds the connection string without the password, so the inner Catch can
                        ' show what was tried.
                        Dim shownStr As String = ""
                        Try
                            Dim builder As OracleConnectionStringBuilder = New OracleConnectionStringBuilder()

                            If chkOR_ohne_TNS.Checked = True Then

                                ' Without TNS a full connect descriptor is built inline with the
                                ' fixed port 1521, and the second field goes in as SERVICE_NAME
                                ' although its label reads "SID:".
                                shownStr = "Data Source=" & "(DESCRIPTION=" & "(ADDRESS_LIST=" & "(ADDRESS=" & "(PROTOCOL=TCP)" & "(HOST=" & txtDatasource1.Text & ")" & "(PORT=1521)))" & "(CONNECT_DATA=" & "(SERVER=DEDICATED)" & "(SERVICE_NAME=" & txtDatasource2.Text & ")));" & "User Id=" & txtUserId.Text & ";"
                                sqlStr = shownStr & "Password=" & txtPassword.Text & ";"
                            Else
                                ' On this path the second field is hidden and cleared (chkOR_ohne_TNS), so
                                ' the first field names the data source.
                                builder.DataSource = txtDatasource1.Text
                                builder.UserID = txtUserId.Text
                                builder.Password = txtPassword.Text
                                ' The password stays in sqlStr, which is read before the Password
                                ' key is removed, so only shownStr lacks it.
                                builder.PersistSecurityInfo = True
                                ' The 120-second timeout is set only on this builder path; the
                                ' inline descriptor path uses the provider's default.
                                builder.ConnectionTimeout = 120
                                sqlStr = builder.ConnectionString
                                builder.Remove("Password")
                                shownStr = builder.ConnectionString
                            End If

                            Dim con As OracleConnection = New OracleConnection(sqlStr)
                            con.Open()
                            con.Close()
                            MsgBox("Die Verbindung wurde erfolgreich aufgebaut!", MsgBoxStyle.Information, "Erfolg:")
                        Catch ex As Exception
                            ' Oracle failures are caught here, so the outer Catch never sees them
                            ' and the grid refill below still runs.
                            MsgBox(ex.Message & vbCrLf & vbCrLf & shownStr, MsgBoxStyle.Critical, "Fehler bei Verbindungsaufbau Oracle:")
                        End Try

                    Case Else
                        ' ODBC and Access connections reach this branch and cannot be tested.
                        MsgBox("Test zur Zeit nicht möglich", MsgBoxStyle.Information, "Achtung:")

                End Select
                ' Runs after every test outcome except an MS-SQL failure, which jumps to the outer
                ' Catch first.
                Me.TBPM_CONNECTIONTableAdapter.Fill(Me.BrilaZo.TBPM_CONNECTION)
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Dim errormsg As String = ex.Message
            MsgBox("Fehler beim Verbindungsaufbau: " & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)

        End Try
    End Sub
    Private Sub TBPM_CONNECTIONBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TBPM_CONNECTIONBindingNavigatorSaveItem.Click
        Try
            ' Commits pending edits into the DataTable so GetChanges can see them; with no changes
            ' nothing is written and no message appears.
            Me.TBPM_CONNECTIONBindingSource.EndEdit()
            If Not Me.BrilaZo.TBPM_CONNECTION.GetChanges() Is Nothing Then
                ' Writes the user name into the bound modifier box; the second EndEdit pushes that
                ' value into the row before Update sends it.
                GEANDERTWERTextBox.Text = Environment.UserName
                Me.TBPM_CONNECTIONBindingSource.EndEdit()
                Me.TBPM_CONNECTIONTableAdapter.Update(Me.BrilaZo.TBPM_CONNECTION)
                MsgBox("Änderungen wurden erfolgreich gespeichert!", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MsgBox("Fehler beim Speichern: " & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
    Private Sub frmConnection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Points the adapter at MyConnectionString before the first Fill, since
            ' load_connections queries through this same connection.
            TBPM_CONNECTIONTableAdapter.Connection.ConnectionString = MyConnectionString
            load_connections()
        Catch ex As Exception
            MsgBox("Fehler bei Laden der Grunddaten: " & vbCrLf & ex.Message, MsgBoxStyle.Critical)

        End Try
    End Sub
    Public Sub load_connections()
        Try
            Me.TBPM_CONNECTIONTableAdapter.Fill(Me.BrilaZo.TBPM_CONNECTION)
            TBPM_CONNECTIONDataGridView.AutoResizeColumns()
        Catch ex As Exception
            MsgBox("Fehler bei Connections laden: " & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Windows auth marks the user id with "WINAUTH"; btnadd_Click checks this marker to store the
    ''' record without a password.
    ''' </summary>
    Private Sub Chckwin_aut_CheckedChanged(sender As Object, e As EventArgs) Handles Chckwin_aut.CheckedChanged

        If Chckwin_aut.Checked = True Then
            txtUserId.Enabled = False
            txtPassword.Enabled = False
            txtUserId.Text = "WINAUTH"
            txtPassword.Text = ""
        Else
            txtUserId.Enabled = True
            txtPassword.Enabled = True
            txtUserId.Text = ""
            txtPassword.Text = ""
        End If

    End Sub

    Private Sub frmConnection_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        formloaded = True
    End Sub

    Private Sub TBPM_CONNECTIONBindingSource_AddingNew(sender As Object, e As AddingNewEventArgs) Handles TBPM_CONNECTIONBindingSource.AddingNew
        ' Sets the creator column default to the current Windows user before the new row is
        ' created, so rows from AddNew carry it.
        Me.BrilaZo.TBPM_CONNECTION.ERSTELLTWERColumn.DefaultValue = Environment.UserName
    End Sub

    Private Sub TBPM_CONNECTIONBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles TBPM_CONNECTIONBindingSource.PositionChanged

    End Sub

    ''' <summary>
    ''' Unchecking clears the second field, so an earlier service name is not carried into a TNS
    ''' test.
    ''' </summary>
    Private Sub chkOR_ohne_TNS_CheckedChanged(sender As Object, e As EventArgs) Handles chkOR_ohne_TNS.CheckedChanged
        If chkOR_ohne_TNS.Checked = True Then
            lblDatasource2.Visible = True
            txtDatasource2.Visible = True
        Else
            lblDatasource2.Visible = False
            txtDatasource2.Visible = False
            txtDatasource2.Text = ""
        End If

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Adds a bound row and shows the entry group; any later grid selection change hides the
        ' group again.
        TBPM_CONNECTIONBindingSource.AddNew()
        grpbx_ConnAdd.Visible = True

    End Sub

    ''' <summary>
    ''' Inserts straight through CmdInsert rather than through the bound row; only the MS-SQL branch
    ''' writes a record, while ORACLE and every other type insert nothing.
    ''' </summary>
    Private Sub btnadd_Click(sender As Object, e As EventArgs) Handles btnadd.Click
        Try

            Select Case cmbDbArt.Text
                Case "ORACLE"
                Case "MS-SQL"
                    ' The marker set by Chckwin_aut_CheckedChanged selects the insert that stores
                    ' "WINAUTH" with an empty password.
                    If txtUserId.Text = "WINAUTH" Then
                        TBPM_CONNECTIONTableAdapter.CmdInsert(txtBezeichnung.Text, cmbDbArt.Text, txtDatasource1.Text, txtDatasource2.Text, "WINAUTH", "", "", True, Environment.UserName)
                    Else
                        TBPM_CONNECTIONTableAdapter.CmdInsert(txtBezeichnung.Text, cmbDbArt.Text, txtDatasource1.Text, txtDatasource2.Text, txtUserId.Text, txtPassword.Text, "", True, Environment.UserName)
                    End If

            End Select

        Catch ex As Exception
            MsgBox("Fehler bei Insert Connection: " & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        End Try

        ' Reload runs whether or not the insert succeeded, so the grid always reflects the
        ' database afterwards.
        load_connections()

    End Sub

    Private Sub TBPM_CONNECTIONDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles TBPM_CONNECTIONDataGridView.SelectionChanged
        grpbx_ConnAdd.Visible = False
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Try
            ' Reads the id from the first grid column of the current row. With no current row this
            ' throws and the Catch reports it; ids of 0 or less are never deleted.
            Dim i As Integer = TBPM_CONNECTIONDataGridView.CurrentRow.Index
            Dim GUID As Integer = TBPM_CONNECTIONDataGridView.Item(0, i).Value

            If GUID > 0 Then
                Dim dres As MsgBoxResult = MsgBox("Wollen Sie die Connection wirklich löschen?", vbYesNo, "Bestätigung erforderlich:")
                If dres = MsgBoxResult.Yes Then 'Ja

                    ' Deletes by id in the database directly, then reloads the grid so the removed
                    ' row disappears.
                    TBPM_CONNECTIONTableAdapter.Delete(GUID)
                    load_connections()

                End If
            End If

        Catch ex As Exception
            MsgBox("Fehler bei Löschen Connection: " & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
End Class
End Namespace
