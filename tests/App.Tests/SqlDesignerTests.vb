' The SQL designer (frmSQL_DESIGNER): placeholders, "Teste SQL-Command" on SQL Server and Oracle connections and
' saving a final index's SQL (its INPUT_INDEX mode runs in FormDesignerTests, through the SQL list).
Imports System.IO
Imports Oracle.ManagedDataAccess.Client

''' <summary>
''' Open creates a connection named 'Designer-Test' and a final index named 'Kategorie'. Clean
''' removes both by those names, so each test leaves the tables as it found them.
''' </summary>
Public Class SqlDesignerTests
    ''' <summary>A final index of profile 1 on a new connection, opened in the designer as the profile designer's
    ''' "Editor Detail" does.</summary>
    Private Shared Function Open(provider As String, server As String, sql As String) As frmSQL_DESIGNER
        ' Loads the settings first, so the query through ClassDatabase below goes to the run's
        ' database.
        UseStandIn()
        ' server goes into the SQL as it stands and must hold no quote. For the Oracle test it is
        ' a file path.
        Execute("INSERT INTO TBPM_CONNECTION (BEZEICHNUNG, SQL_PROVIDER, SERVER, DATENBANK, USERNAME, PASSWORD, AKTIV, ERSTELLTWER) " &
                "VALUES ('Designer-Test', '" & provider & "', '" & server & "', 'CALDATOR', 'sa', 'caldator', 1, 'TEST')")
        ' INSERT ... SELECT takes the GUID of the connection just made. Doubling the quotes keeps
        ' SQL text such as a trailing ' intact.
        Execute("INSERT INTO TBPM_PROFILE_FINAL_INDEXING (PROFIL_ID, INDEXNAME, VALUE, ADDED_WHO, CONNECTION_ID, SQL_COMMAND) " &
                "SELECT 1, 'Kategorie', 'SQL-Command', 'TEST', GUID, '" & sql.Replace("'", "''") & "' FROM TBPM_CONNECTION WHERE BEZEICHNUNG = 'Designer-Test'")
        ' The new final index is taken to be the one with the highest GUID.
        Dim id = CInt(Scalar("SELECT MAX(GUID) FROM TBPM_PROFILE_FINAL_INDEXING"))
        ' as the profile designer's row click and "Editor Detail" set them
        CURRENT_DT_SQL_CONFIG_TABLE = ClassDatabase.Return_Datatable(String.Format("SELECT T.*, T1.BEZEICHNUNG AS CON_STRING FROM TBPM_PROFILE_FINAL_INDEXING T,TBPM_CONNECTION T1 WHERE T.GUID = {0} AND T.CONNECTION_ID = T1.GUID ", id), True)
        CURRENT_INDEX_ID = id
        CURRENT_DESIGN_TYPE = "FINAL_INDEX"
        CURRENT_ProfilGUID = 1
        CURRENT_OBJECTTYPE = "Dokument"
        ' Created here and not through ShowForm, only after the CURRENT_ values above are set.
        Dim form As New frmSQL_DESIGNER()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Sub Clean(form As frmSQL_DESIGNER)
        CloseForm(form)
        ' Deletes every final index named 'Kategorie', on any profile.
        Execute("DELETE FROM TBPM_PROFILE_FINAL_INDEXING WHERE INDEXNAME = 'Kategorie'")
        Execute("DELETE FROM TBPM_CONNECTION WHERE BEZEICHNUNG = 'Designer-Test'")
    End Sub

    <Fact>
    Public Sub A_placeholder_query_is_tested_on_SQL_Server_and_saved()
        ' "host,port" is SQL Server's way of giving a port. It is built the same way as
        ' ConnectionString, with 1433 when SQL_PORT is unset.
        Dim server = "127.0.0.1," & If(Environment.GetEnvironmentVariable("SQL_PORT"), "1433")
        Using boxes As New MessageBoxes()
            ' The SQL ends with an open quote. The placeholder is added at the end and a quote
            ' appended, giving INDEX_NAME = '[%Titel]'.
            Dim form = Open("MS-SQL", server, "SELECT NAME FROM TBPM_PROFILE_CONTROLS WHERE INDEX_NAME = '")
            Try
                Assert.False(form.cmbControls.Visible) ' controls are offered for a control's SQL only
                ' Puts the caret at the end, so the added placeholder lands after the open quote.
                form.SQL_COMMANDTextBox.SelectionStart = form.SQL_COMMANDTextBox.Text.Length
                form.cmbIndexe.SelectedItem = "Titel"
                form.btnAddIndex.PerformClick()
                form.SQL_COMMANDTextBox.Text &= "'"
                Assert.Equal("[%Titel]", form.dgvPlaceholders.Rows(0).Cells(0).Value)

                form.btnTestSQL.PerformClick()
                Assert.True(boxes.Shown("Bitte geben Sie für den Platzhalter [%Titel] einen Wert an!"))
                ' With the value "Titel", the query becomes INDEX_NAME = 'Titel', which matches
                ' one seed control, 'txt1'.
                form.dgvPlaceholders.Rows(0).Cells(1).Value = "Titel"
                form.btnTestSQL.PerformClick()
                Application.DoEvents()
                ' The grid's new-row line is left out of the count.
                Assert.Equal(1, form.dgvResult.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
                Assert.Equal("txt1", form.dgvResult.Rows(0).Cells(0).Value)

                form.btnSaveSQLCommand.PerformClick()
                Assert.StartsWith("SQL für finalen Index wurde erfolgreich gespeichert!", form.lblSaveFinalIndex.Text)
                Assert.Equal("SELECT NAME FROM TBPM_PROFILE_CONTROLS WHERE INDEX_NAME = '[%Titel]'",
                             Scalar("SELECT SQL_COMMAND FROM TBPM_PROFILE_FINAL_INDEXING WHERE GUID = " & CURRENT_INDEX_ID))
            Finally
                Clean(form)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub A_query_is_tested_on_an_Oracle_connection()
        Dim file = Path.GetTempFileName()
        ' The table is created in the file that becomes the connection's SERVER value below.
        Using con As New OracleConnection("Data Source=" & file), cmd = con.CreateCommand() ' the Oracle database's data
            con.Open()
            cmd.CommandText = "CREATE TABLE KATEGORIEN (NAME VARCHAR(50)); INSERT INTO KATEGORIEN VALUES ('Rechnung'); INSERT INTO KATEGORIEN VALUES ('Gutschrift');"
            cmd.ExecuteNonQuery()
        End Using
        Using boxes As New MessageBoxes()
            ' the type as the connections' list names it
            Dim form = Open("ORACLE", file, "SELECT NAME FROM KATEGORIEN ORDER BY NAME")
            Try
                form.btnTestSQL.PerformClick()
                Application.DoEvents()
                ' The provider is given as "ORACLE", the name the connections' list uses. The
                ' designer must not report the connection type as unsupported.
                Assert.False(boxes.Shown("ConnectionType nicht integriert"))
                Dim names = form.dgvResult.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value))
                Assert.Equal({"Gutschrift", "Rechnung"}, names)
            Finally
                Clean(form)
                ' The local named file hides the File class in this method, so the class is
                ' reached through IO.
                IO.File.Delete(file)
            End Try
        End Using
    End Sub
End Class
