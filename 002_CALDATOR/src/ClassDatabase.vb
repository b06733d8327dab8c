Imports System
Imports System.Data.SqlClient
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports Oracle.ManagedDataAccess.Client

Namespace CALDATOR
Public Class ClassDatabase
    ''' <summary>
    ''' Filled only by Init and read by Return_Datatable and Execute_non_Query, so Init must run
    ''' first; Get_ConnectionString depends on it too, because it reads through Return_Datatable.
    ''' </summary>
    Private Shared SQLSERVERConnectionString As String
    Private Shared OracleConnectionString As String

    ''' <summary>
    ''' Builds a connection string from the TBPM_CONNECTION row whose GUID equals id, read over the
    ''' main SQL Server connection. It returns "" when the row is missing or duplicated, the
    ''' provider is unsupported, or the lookup fails, so callers get an empty string rather than an
    ''' exception.
    ''' </summary>
    Public Shared Function Get_ConnectionString(ByVal id As Integer)
        Dim Conn As String = ""
        Try
            Dim tbConnection As DataTable = Return_Datatable("SELECT * FROM TBPM_CONNECTION WHERE GUID = " & id)

            ' Exactly one row is required, so zero rows and several rows with the same GUID both
            ' go to the Else branch. If Return_Datatable failed and returned Nothing, reading Rows
            ' throws here and the Catch below handles it, giving "".
            If tbConnection.Rows.Count = 1 Then
                ' The provider value is compared as a case-sensitive string, so "Oracle" and
                ' "ORACLE" match but any other casing falls to Case Else.
                Select Case tbConnection.Rows(0)("SQL_PROVIDER")
                    Case "MS-SQL"
                        ' The literal user name WINAUTH selects Windows integrated authentication,
                        ' and the stored password is then not used.
                        If tbConnection.Rows(0)("USERNAME") = "WINAUTH" Then
                            Conn = "Server=" & tbConnection.Rows(0)("SERVER") & ";Database=" & tbConnection.Rows(0)("DATENBANK") & ";Trusted_Connection=True;"
                        Else
                            Conn = "Server=" & tbConnection.Rows(0)("SERVER") & ";Database=" & tbConnection.Rows(0)("DATENBANK") & ";User Id=" & tbConnection.Rows(0)("USERNAME") & ";Password=" & tbConnection.Rows(0)("USERNAME") & ";Password=" & tbConnection.Rows(0)("PASSWORD") & ";"
                        End If
                    Case "Oracle", "ORACLE"
                        ' A null remark becomes "" through ToString and takes the Else branch. A
                        ' remark containing "without tnsnames" builds a full connect descriptor,
                        ' so SERVER "dbhost" and DATENBANK "ORCL" give HOST=dbhost, PORT=1521 and
                        ' SERVICE_NAME=ORCL. Otherwise SERVER is passed as the Data Source name
                        ' for the Oracle client to resolve, and DATENBANK is ignored.
                        If tbConnection.Rows(0)("BEMERKUNG").ToString.Contains("without tnsnames") Then
                            Conn = "Data Source=(DESCRIPTION=(ADDRESS_LIST=(ADDRESS=(PROTOCOL=TCP)(HOST=" & tbConnection.Rows(0)("SERVER") & ")(PORT=1521)))(CONNECT_DATA=(SERVER=DEDICATED)(SERVICE_NAME=" & tbConnection.Rows(0)("DATENBANK") & ")));User Id=" & tbConnection.Rows(0)("USERNAME") & ";Password=" & tbConnection.Rows(0)("PASSWORD") & ";"
                        Else
                            Conn = "Data Source=" & tbConnection.Rows(0)("SERVER") & ";Persist Security Info=True;User Id=" & tbConnection.Rows(0)("USERNAME") & ";Password=" & tbConnection.Rows(0)("PASSWORD") & ";Unicode=True"
                        End If
                    Case Else
                        ClassLogger.Add(" - ConnectionType nicht integriert", False)
                        MsgBox("ConnectionType nicht integriert", MsgBoxStyle.Critical, "Bitte Konfiguration Connection überprüfen!")
                End Select
            Else
                ClassLogger.Add(" No entry for Connection-ID: " & id.ToString, True)
            End If
        Catch ex As Exception
            ClassLogger.Add(" - Error in bei Get ConnectionString - Fehler: " & vbNewLine & ex.Message, True)
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error in Get ConnectionString:")
        End Try
        Return Conn
    End Function

    ''' <summary>
    ''' Copies MyConnectionString into the shared field, then checks it by opening and closing a
    ''' separate connection. It returns True only if the open succeeds. On failure the field still
    ''' holds the new value, and the error is logged without a dialog.
    ''' </summary>
    Public Shared Function Init()
        Try
            SQLSERVERConnectionString = MyConnectionString

            Dim TestCon As New SqlConnection
            TestCon.ConnectionString = SQLSERVERConnectionString
            TestCon.Open()
            TestCon.Close()
            Return True
        Catch ex As Exception
            ClassLogger.Add("Fehler bei Database-Init: " & ex.Message, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs a query on the main connection and returns the filled DataTable, or Nothing on any
    ''' error, so callers must check for Nothing before reading Rows. Setting userInput to True adds
    ''' a message box with the error and the SQL text; the error is logged in either case.
    ''' </summary>
    Public Shared Function Return_Datatable(ByVal Select_anweisung As String, Optional ByVal userInput As Boolean = False)
        Try
            Using DBcon As New SqlConnection
            DBcon.ConnectionString = SQLSERVERConnectionString
            DBcon.Open()
            Dim DBCmd As SqlCommand
            DBCmd = DBcon.CreateCommand
            DBCmd.CommandText = Select_anweisung
            Dim Sqladapter As New SqlDataAdapter(DBCmd)
            Dim dt_SQL As New DataTable()
            Sqladapter.Fill(dt_SQL)
            DBcon.Close()
            Return dt_SQL
            End Using
        Catch ex As Exception
            If userInput = True Then MsgBox("Error in Return Datatable - Error-Message:" & vbNewLine & ex.Message & vbNewLine & "SQL-Command:" & vbNewLine & Select_anweisung, MsgBoxStyle.Critical)
            ClassLogger.Add("Fehler bei Return_Datatable: " & ex.Message, True)
            ClassLogger.Add("#SQL: " & Select_anweisung, False)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Works like Return_Datatable, but against the connection resolved from TBPM_CONNECTION by
    ''' Conn_ID. If that lookup fails it yields "", so Open throws and the function returns Nothing.
    ''' </summary>
    Public Shared Function Return_Datatable_CS(ByVal Select_anweisung As String, ByVal Conn_ID As Integer, Optional ByVal userInput As Boolean = False)
        Try
            Dim Conn As String = Get_ConnectionString(Conn_ID)

            Using DBcon As New SqlConnection
            DBcon.ConnectionString = Conn
            DBcon.Open()
            Dim DBCmd As SqlCommand
            DBCmd = DBcon.CreateCommand
            DBCmd.CommandText = Select_anweisung
            Dim Sqladapter As New SqlDataAdapter(DBCmd)
            Dim dt_SQL As New DataTable()
            Sqladapter.Fill(dt_SQL)
            DBcon.Close()
            Return dt_SQL
            End Using
        Catch ex As Exception
            If userInput = True Then MsgBox("Error in Return_Datatable_CS - Error-Message:" & vbNewLine & ex.Message & vbNewLine & "SQL-Command:" & vbNewLine & Select_anweisung, MsgBoxStyle.Critical)
            ClassLogger.Add("Fehler bei Return_Datatable_CS: " & ex.Message, True)
            ClassLogger.Add("#SQL: " & Select_anweisung, False)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs a statement on the main connection and returns True once ExecuteNonQuery completes,
    ''' whatever number of rows it affected; any error returns False.
    ''' </summary>
    Public Shared Function Execute_non_Query(ByVal ExecuteCMD As String, Optional ByVal userInput As Boolean = False)
        Try
            Using DBcon As New SqlConnection
            DBcon.ConnectionString = SQLSERVERConnectionString
            DBcon.Open()
            Dim DBCmd As SqlCommand
            DBCmd = DBcon.CreateCommand
            DBCmd.CommandText = ExecuteCMD
            DBCmd.ExecuteNonQuery()
            DBCmd.Dispose()
            DBcon.Close()
            Return True
            End Using
        Catch ex As Exception
            If userInput = True Then MsgBox("Error in Execute non query - Error-Message:" & vbNewLine & ex.Message & vbNewLine & "SQL-Command:" & vbNewLine & ExecuteCMD, MsgBoxStyle.Critical)
            ClassLogger.Add("Fehler bei Execute_non_Query: " & ex.Message, True)
            ClassLogger.Add("#SQL: " & ExecuteCMD, False)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Takes the connection string from the caller instead of the shared field. The result is the
    ''' first column of the first row. Nothing comes back both on error and when the query yields no
    ''' rows, and a database NULL comes back as DBNull, so a failure and an empty result look the
    ''' same to the caller.
    ''' </summary>
    Public Shared Function Execute_Scalar(ByVal cmdscalar As String, ByVal ConString As String, Optional ByVal userInput As Boolean = False)
        Dim Result
        Try
            Using DBcon As New SqlConnection
            DBcon.ConnectionString = ConString
            DBcon.Open()
            Dim DBCmd As SqlCommand
            DBCmd = DBcon.CreateCommand
            DBCmd.CommandText = cmdscalar
            Result = DBCmd.ExecuteScalar
            DBCmd.Dispose()
            DBcon.Close()
            Return Result
            End Using
        Catch ex As Exception
            If userInput = True Then MsgBox("Error in Execute Scalar - Error-Message:" & vbNewLine & ex.Message & vbNewLine & "SQL-Command:" & vbNewLine & cmdscalar, MsgBoxStyle.Critical)
            ClassLogger.Add("Fehler bei Execute_Scalar: " & ex.Message, True)
            ClassLogger.Add("#SQL: " & cmdscalar, False)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Oracle counterpart of Execute_Scalar with the same Nothing-on-error result, but it has no
    ''' userInput flag, so failures are only logged and never shown.
    ''' </summary>
    Public Shared Function OracleExecute_Scalar(ByVal cmdscalar As String, ByVal OracleConnection As String)
        Dim Result
        Try
            Using DBcon As New OracleConnection
            Dim DBCmd As New OracleCommand
            DBcon.ConnectionString = OracleConnection
            DBcon.Open()
            DBCmd = DBcon.CreateCommand
            DBCmd.CommandText = cmdscalar
            Result = DBCmd.ExecuteScalar
            DBCmd.Dispose()
            DBcon.Close()
            Return Result
            End Using
        Catch ex As Exception
            ClassLogger.Add("Fehler bei OracleExecute_Scalar: " & ex.Message, True)
            ClassLogger.Add("#SQL: " & cmdscalar, False)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Oracle counterpart of Execute_non_Query, using the given connection string: it returns True
    ''' after the statement runs and False on any error.
    ''' </summary>
    Public Shared Function OracleExecute_non_Query(ByVal ExecuteCMD As String, ByVal OracleConnection As String, Optional ByVal userInput As Boolean = False)
        Try
            Using DBcon As New OracleConnection
            DBcon.ConnectionString = OracleConnection
            DBcon.Open()
            Dim DBCmd As OracleCommand
            DBCmd = DBcon.CreateCommand
            DBCmd.CommandText = ExecuteCMD
            DBCmd.ExecuteNonQuery()
            DBCmd.Dispose()
            DBcon.Close()
            Return True
            End Using
        Catch ex As Exception
            If userInput = True Then MsgBox("Error in OracleExecute_non_Query - Error-Message:" & vbNewLine & ex.Message & vbNewLine & "SQL-Command:" & vbNewLine & ExecuteCMD, MsgBoxStyle.Critical)
            ClassLogger.Add("Fehler bei OracleExecute_non_Query: " & ex.Message, True)
            ClassLogger.Add("#SQL: " & ExecuteCMD, False)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Oracle counterpart of Return_Datatable, using the given connection string; it returns
    ''' Nothing on any error.
    ''' </summary>
    Public Shared Function Oracle_Return_Datatable(ByVal Select_anweisung As String, ByVal OracleConnection As String, Optional ByVal userInput As Boolean = False)
        Try
            Using DBcon As New OracleConnection
            DBcon.ConnectionString = OracleConnection
            DBcon.Open()
            Dim DBCmd As OracleCommand
            DBCmd = DBcon.CreateCommand
            DBCmd.CommandText = Select_anweisung
            Dim Sqladapter As New OracleDataAdapter(DBCmd)
            Dim dt_SQL As New DataTable()
            Sqladapter.Fill(dt_SQL)
            DBcon.Close()
            Return dt_SQL
            End Using
        Catch ex As Exception
            If userInput = True Then MsgBox("Error in Oracle Return Datatable - Error-Message:" & vbNewLine & ex.Message & vbNewLine & "SQL-Command:" & vbNewLine & Select_anweisung, MsgBoxStyle.Critical)
            ClassLogger.Add("Fehler bei Oracle_Return_Datatable: " & ex.Message, True)
            ClassLogger.Add("#SQL: " & Select_anweisung, False)
            Return Nothing
        End Try
    End Function

End Class
End Namespace
