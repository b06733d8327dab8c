' Provides helpers for logging errors to the SQL Server table TBPM_ERROR_LOG, running SQL against
' SQL Server or an OLE DB source, checking whether a value exists, and moving or deleting files.
' checkValue_Exists puts the checked value into a SQL template and picks a backend from a prefix
' on the connection string. It then calls Execute_Scalar_SQLServer or Execute_Scalar_Oracle; on
' failure, these write an error row through Insert_LogEntry, which runs its INSERT through
' ExecuteonMSSQL. Move2Folder uses func_check_file_use to wait for PDFs and file_exists to pick a
' free target name. Failures are mostly reported through return values (error text, 99, False or
' Nothing) rather than thrown.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net.Mail

Namespace CALDATOR
Public Class ClassAllgemeineFunktionen


    ''' <summary>
    ''' Writes at most one row per call, through ExecuteonMSSQL on MyConnectionString. A non-numeric
    ''' PROFIL_ID writes nothing and logs nothing. PROFIL_ID goes into the statement unquoted, so
    ''' the IsNumeric check is what keeps that slot a number. Quotes in the message and user are
    ''' doubled: it's becomes 'it''s'.
    ''' </summary>
    Public Function Insert_LogEntry(PROFIL_ID As String, ERR_MSG As String, USR As String)
        Try
            If IsNumeric(PROFIL_ID) Then
                Dim SQL As String = "INSERT INTO TBPM_ERROR_LOG (PROFIL_ID, ERROR_MSG, ADDED_WHO) VALUES (" & PROFIL_ID & ", '" & Replace(ERR_MSG, "'", "''") & "', '" & Replace(USR, "'", "''") & "')"

                ' ExecuteonMSSQL returns an empty string on success; any other text is its error
                ' message.
                If ExecuteonMSSQL(SQL, MyConnectionString) <> "" Then
                    ClassLogger.Add("Eintrag in Log-Tabelle konnte nicht erstellt werden!!", True)
                End If


            End If

        Catch ex As Exception
            ClassLogger.Add("Error in Insert_LogEntry: " & ex.Message, True)
        End Try
    End Function

    ''' <summary>
    ''' Runs the statement with ExecuteNonQuery on a new connection and does not pass exceptions on.
    ''' It returns "" on success, or an error text naming the stage that failed: open, command
    ''' creation, execute, or an unknown error. The open, creation and execute failure paths close
    ''' the connection through CloseMssqlDb before returning.
    ''' </summary>
    Public Function ExecuteonMSSQL(sqlcommand As String, ConString As String)

        Try
            Dim Connection As SqlClient.SqlConnection
            Dim Command As SqlClient.SqlCommand = Nothing
            Dim DataAdapter As SqlClient.SqlDataAdapter = Nothing

            Connection = New SqlClient.SqlConnection(ConString)
            Try
                'Datenbankverbindung
                Connection.Open()

            Catch ex As Exception
                'Bei Fehler zurückgeben
                CloseMssqlDb(Connection)
                ClassLogger.Add("ExecuteonMSSQL.Connection definieren - Error: " & ex.Message, True)
                Return ("ExecuteonMSSQL.Connection definieren - Error: " & ex.Message)
            End Try
            Try
                Command = New SqlClient.SqlCommand(sqlcommand, Connection)
            Catch ex As Exception
                ClassLogger.Add("ExecuteonMSSQL.sqlcommand definieren - Error: " & ex.Message, True)
                CloseMssqlDb(Connection)
                Return ("ExecuteonMSSQL.sqlcommand definieren - Error: " & ex.Message)
            End Try

            ' The code after this block is reached only when Command is still Nothing here.
            If Not Command Is Nothing Then
                Try
                    Command.ExecuteNonQuery()
                    ' Datenbankverbindung schließen
                    CloseMssqlDb(Connection)
                    ' Erfolg vermelden
                    Return ("")
                Catch ex As Exception
                    ClassLogger.Add("ExecuteonMSSQL.Execute Command - Error: " & ex.Message, True)
                    ClassLogger.Add("Command-Befehl: " & Command.CommandText, True)
                    CloseMssqlDb(Connection)
                    ' Die Datenbankverbindung wird im Fehlerfall geschlossen
                    Return ("ExecuteonMSSQL.Execute Command - Error: " & ex.Message)
                End Try
            End If

            ClassLogger.Add("ExecuteonMSSQL.SQL-Command ist ungültig. Command-Objekt konnte nicht erstellt werden", True)
            ' Ohne Command-Objekt wird die Verarbeitung abgebrochen
            Return ("ExecuteonMSSQL.SQL-Command ist ungültig. Command-Objekt konnte nicht erstellt werden")
        Catch ex As Exception
            ' Ausgabe einer Fehlermeldung
            ClassLogger.Add("ExecuteonMSSQL.Ein unbekannter Fehler in ExecuteonMSSQL - Error: " & ex.Message, True)
            Return ("ExecuteonMSSQL.Ein unbekannter Fehler in ExecuteonMSSQL - Error: " & ex.Message)
        End Try

    End Function
    ''' <summary>
    ''' ByRef, so setting Connection to Nothing also clears the caller's variable. A connection that
    ''' is already Nothing is ignored.
    ''' </summary>
    Private Sub CloseMssqlDb(ByRef Connection As SqlClient.SqlConnection)
        ' Datenbankverbindung schließen und freigeben
        If Not Connection Is Nothing Then
            Connection.Close()
            Connection = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Deletes the .xffres file next to originFile that has the same base name, e.g. C:\in\scan.pdf
    ''' gives C:\in\scan.xffres. Returns True after deleting. It returns Nothing when there is no
    ''' such file, or after an exception has been logged.
    ''' </summary>
    Public Function Delete_xffres(originFile As String)
        Try
            Dim DateiName As String = System.IO.Path.GetFileNameWithoutExtension(originFile)
            Dim Verzeichnisname As String = System.IO.Path.GetDirectoryName(originFile)
            Dim Datei_xffres As String = Verzeichnisname & "\" & DateiName & ".xffres"
            Dim Datei_xffres_delete As Boolean
            If file_exists(Datei_xffres, False) = True Then
                File.Delete(Datei_xffres)
                ClassLogger.Add(">> Datei " & Datei_xffres & " erfolgreich gelöscht", False)
                Datei_xffres_delete = True
                Return (Datei_xffres_delete)
            End If
            Return (Nothing)

        Catch ex As Exception
            ClassLogger.Add(" Fehler bei Delete_xffres", True)
            ClassLogger.Add(">> Fehlermeldung: " & ex.Message, False)
        End Try
    End Function

    ''' <summary>
    ''' Tries to open the file in binary read-write mode with an exclusive lock; if the open fails,
    ''' the file counts as in use (True). A missing file gives False. FileClose in Finally releases
    ''' the number from FreeFile whether or not the open worked.
    ''' </summary>
    Public Function func_check_file_use(ByVal filename) As Boolean
        Dim filenum As Integer
        filenum = FreeFile()
        func_check_file_use = False
        If File.Exists(filename) Then
            Try
                'Try to open the file
                FileOpen(filenum, filename, OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
            Catch
                'file is open/locked
                func_check_file_use = True
            Finally
                'close once opened
                FileClose(filenum)
            End Try
        End If
    End Function

    ''' <summary>
    ''' Unlike Delete_xffres, a missing file shows a message box and returns False. An exception is
    ''' logged and the result is Nothing.
    ''' </summary>
    Public Function Delete_File(originFile As String)
        Try
            Dim file_delete As Boolean
            If file_exists(originFile, False) = True Then
                File.Delete(originFile)
                ClassLogger.Add(">> Manuelles Löschen: Datei " & originFile & " erfolgreich gelöscht", False)
                file_delete = True
                Return (file_delete)
            Else
                MsgBox("Die Datei konnte nicht gelsöcht werden. File NOT EXISTS", MsgBoxStyle.Exclamation)
                file_delete = False
                Return (file_delete)
            End If


        Catch ex As Exception
            ClassLogger.Add(" Fehler bei Delete_File", True)
            ClassLogger.Add(">> Fehlermeldung: " & ex.Message, False)
        End Try
    End Function

#Region "FileIO"
    ''' <summary>
    ''' Move and Rename des Input-Files an den angegebenen Pfad.
    ''' </summary>
    Public Function Move2Folder(ByVal vMove_File As String, ByVal vZiel_Pfad As String, ByVal Profile_ID As Integer)
        Try
            ' Waits only when vpdfviewer is not "internal" and the name ends in lowercase "pdf".
            ' It polls every 500 ms until func_check_file_use reports the file free, with no limit
            ' on how long it waits.
            If vpdfviewer <> "internal" And vMove_File.EndsWith("pdf") Then
                While func_check_file_use(vMove_File)
                    ClassLogger.Add(">> MoveRename: Datei noch geöffnet - Warten", False)
                    Threading.Thread.Sleep(500)
                End While
            End If

            Dim vAbbyy_File_Extension As String = System.IO.Path.GetExtension(vMove_File) 'Original-Datei-Erweiterung 
            Dim vFileName As String = System.IO.Path.GetFileName(vMove_File) 'Original-Datei-Name ohne Pfad
            Dim vAktuelles_Verzeichnis As String = System.IO.Path.GetDirectoryName(vMove_File) 'Original-Datei-Pfad 

            Dim neuerspeicherpfad As String


            neuerspeicherpfad = vZiel_Pfad & "\" & vFileName
            Dim i As Integer = 1


            ' Plain string comparison; if the target equals the source directory, nothing is
            ' moved, only a log line is written, and "" is still returned.
            If vZiel_Pfad <> vAktuelles_Verzeichnis Then
                Dim vFileName_Ohne_Extension As String = System.IO.Path.GetFileNameWithoutExtension(vMove_File)
                Dim vFileName_Temp As String
                ' Adds ~1, ~2 and so on until the name is free. For example, if scan.pdf and
                ' scan~1.pdf both exist in the target, the file is moved as scan~2.pdf.
                While file_exists(neuerspeicherpfad, False) = True
                    vFileName_Temp = vFileName_Ohne_Extension & "~" & i & vAbbyy_File_Extension
                    neuerspeicherpfad = vZiel_Pfad & "\" & vFileName_Temp
                    i += 1
                End While
                My.Computer.FileSystem.MoveFile(vMove_File, neuerspeicherpfad)

                ClassLogger.Add(">> Datei erfolgreich verschoben - Ziel: " & neuerspeicherpfad, False)
            Else
                ClassLogger.Add(">> Ziel und Quellpfad sind identisch!", False)
            End If

            ' "" means success. On an exception the message text is returned instead, and an error
            ' row is written for Profile_ID.
            Return ("")
        Catch ex As Exception
            ClassLogger.Add(" Fehler bei Move2Folder", True)
            ClassLogger.Add(">> Fehlermeldung", False)
            ClassLogger.Add(">>" & ex.Message, False)
            Insert_LogEntry(Profile_ID, "Fehler bei Move2Folder: " & ex.Message, System.Environment.UserName)
            Return ex.Message
        End Try
    End Function
   
    ''' <summary>
    ''' suche is never read. The result is a boxed Boolean from File.Exists, or False if the check
    ''' throws.
    ''' </summary>
    Public Function file_exists(ByVal _file As String _
                            , ByVal suche As Boolean) As Object
        Try
            If System.IO.File.Exists(_file) Then
                Return True
            Else

                Return False
            End If
        Catch ex As Exception
            ClassLogger.Add("Fehler in Funktion file_exists - Fehler: ", ex.Message)
            Return False
        End Try
    End Function

#End Region

#Region "DBOperationen"
    ''' <summary>
    ''' Prüft ob der Wert, der im Controlfeld stand auch in der Datenbank existiert 
    ''' </summary>
    ''' <param name="sqlbefehl">Sql-Befehl für Prüfung</param>
    ''' <param name="Replace_value">Platzhalter, welcher im Sql-Befehl durch den zu prüfenden Wert ersetzt werden soll</param>
    ''' <param name="Check_value">Zu prüfender Wert</param>
    ''' <param name="Typ">Datentyp bzw. Prüfart: Integer oder String</param>
    ''' <param name="connString">Verbindungsstring zum DB-System</param>
    ''' <returns>Liefert boolean zurück: true wenn True (Wert vorhanden), false wenn False (Wert nicht vorhanden)</returns>
    Public Function checkValue_Exists(ByVal sqlbefehl As String _
                                    , ByVal Replace_value As String _
                                    , ByVal Check_value As String _
                                    , ByVal Typ As String _
                                    , ByVal connString As String _
                                    , ByVal profilid As Integer) As Object
        ' Der Wert, der in der PM_Table gefunden wurde, wird hier im SQL-Befehl
        ' geprüft, ob er als Prüfkriterium im Datenbanksystem verwendet werden 
        ' kann ==> ob er habgerufen werden kann. Bei richtigem Wert erscheint True
        Try
            ' An empty connString skips everything and the function returns Nothing, not False.
            If connString <> "" Then

                Dim dbtyp As String
                ' A "%MS" or "%OR" prefix selects the backend; Replace removes every occurrence of
                ' it from the string. With no prefix, dbtyp stays unset and the SQL Server branch
                ' below is taken.
                If connString.StartsWith("%MS") Then
                    dbtyp = "MS-SQL"
                    connString = connString.Replace("%MS", "")
                ElseIf connString.StartsWith("%OR") Then
                    dbtyp = "ORACLE"
                    connString = connString.Replace("%OR", "")
                End If

                Dim sql As String
                Dim temp_sql As String = sqlbefehl

                ' Typ must be exactly "INTEGER" to insert the value as bare digits: " 42" parses
                ' as 42, while "4.2" returns False without a query. Any other Typ quotes the value
                ' and doubles its quotes, so O'Neil becomes 'O''Neil'. Every occurrence of
                ' Replace_value in the template is substituted.
                Select Case Typ
                    Case "INTEGER"  ' Wenn der Wert ein Integer ist, werden die Hochkommata entfernt
                        Dim intValue As Long
                        If Not Long.TryParse(Check_value, System.Globalization.NumberStyles.Integer, System.Globalization.CultureInfo.InvariantCulture, intValue) Then
                            ClassLogger.Add(" - checkValue_Exists: Wert ist keine Ganzzahl: " & Check_value, False)
                            Return (False)
                        End If
                        temp_sql = temp_sql.ToString.Replace(Replace_value, intValue.ToString(System.Globalization.CultureInfo.InvariantCulture))

                    Case Else       ' Alle anderen Typen, z.B. String müssen von Strichen umfasst sein

                        temp_sql = temp_sql.ToString.Replace(Replace_value, "'" & Replace(Check_value, "'", "''") & "'")
                End Select
                sql = temp_sql

                ' With check=True the scalar helpers return 1, 2 or 99 (error). Only a scalar of
                ' exactly 1 counts as found, so a count of 2 matching rows gives False.
                Dim erg As Integer
                If dbtyp = "ORACLE" Then
                    erg = Execute_Scalar_Oracle(sql, connString, True, profilid)
                Else
                    erg = Execute_Scalar_SQLServer(sql, connString, True, profilid)
                End If

                If erg = 1 Then
                    Return (True)
                Else

                    Return (False)
                End If
            End If
        Catch ex As Exception
            MsgBox("Fehler:" & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Fehler bei checkValue_Exists:")
            ClassLogger.Add(" - Unvorhergesehener Fehler bei checkValue_Exists - Fehler: " & vbNewLine & ex.Message, True)
            Return (False)
        End Try


    End Function


    ''' <summary>
    ''' Führt eine SQL-Anweisung gegen die SQL-Server Datenbank aus
    ''' </summary>
    ''' <param name="vsql_statement">Die auszuführende SQL-Server Anweisung</param>
    ''' <param name="vconnectionString">Verbindungsstring</param>
    ''' <returns>Im Erfolgsfall 1 (Online gefunden) oder 2 bzw. Nothing (Nicht gefunden)</returns>
    ''' <remarks>Wird nicht über Me.InvokeRequired abgefragt, benötigt DoEvents in Hauptklasse</remarks>
    Public Function Execute_Scalar_SQLServer(ByVal vsql_statement As String _
                                            , ByVal vconnectionString As String _
                                            , ByVal check As Boolean _
                                            , ByVal profil_id As Integer) As Object

        Dim vsqlcount As Integer
        Dim vsqlresult As String
        Try

            ' Using disposes the connection on every exit, including the Returns inside the
            ' Select; the explicit Close and Dispose calls run before that.
            Using connection As New SqlClient.SqlConnection(vconnectionString)
            connection.Open()
            Dim command As New SqlClient.SqlCommand(vsql_statement, connection)

            If check = True Then
                ' Convert.ToInt32 turns a missing row (Nothing) into 0, which returns 2. A DBNull
                ' makes it throw, which leads to the catch and 99.
                vsqlcount = System.Convert.ToInt32(command.ExecuteScalar())

                Select Case vsqlcount
                    Case 1 'Value Found
                        command.Dispose()
                        connection.Close()
                        Return (1)

                    Case Else
                        command.Dispose()
                        connection.Close()
                        Return (2)
                End Select
            Else
                ' With check=False, the raw scalar is returned as a String; a query with no rows
                ' gives Nothing.
                vsqlresult = command.ExecuteScalar()
                Return (vsqlresult)
            End If
            End Using

        Catch ex As Exception
            ' On failure it shows a message box, writes an error row, and logs the SQL and the
            ' masked connection string. It then returns 99 so callers can tell an error apart from
            ' 1 and 2.
            MsgBox("Unvorhergesehener Fehler bei Execute_Scalar_SQLServer" & vbNewLine & "Automatischer Index (j/n): " & check.ToString & vbNewLine & "Fehler:" & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Fehler bei Ausführen sql:")
            Insert_LogEntry(profil_id, "Unvorhergesehener Fehler bei Execute_Scalar_Oracle: " & ex.Message, System.Environment.UserName)
            ClassLogger.Add(" - Unvorhergesehener Fehler bei Execute_Scalar_SQLServer" & vbNewLine & "Automatischer Index (j/n): " & check.ToString & vbNewLine & "Fehler: " & vbNewLine & ex.Message, True)
            ClassLogger.Add(" - SQL: " & vsql_statement, False)
            ClassLogger.Add(" - Connection: " & MaskConnectionString(vconnectionString), False)
            Return (99)
        End Try
    End Function

    ''' <summary>
    ''' Blendet Kennwörter im Verbindungsstring für das Log aus
    ''' </summary>
    Private Function MaskConnectionString(ByVal conString As String) As String
        ' "Password=abc;User=x" becomes "Password=*****;User=x". $1 keeps the key's original
        ' spelling and case, and everything up to the next semicolon is hidden.
        If conString Is Nothing Then Return conString
        Return System.Text.RegularExpressions.Regex.Replace(conString, "(password|pwd)\s*=[^;]*", "$1=*****", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
    End Function
#End Region

#Region "Datenbank"
    ''' <summary>
    ''' Führt eine SQL-Anweisung gegen die ORACLE Datenbank aus
    ''' </summary>
    ''' <param name="vsql_statement">Die auszuführende SQL-Anweisung</param>
    ''' <param name="vconnectionString">Verbindungsstring</param>
    ''' <returns>Im Erfolgsfall 1 (Online gefunden) oder 2 bzw. Nothing (Nicht gefunden/Abgebrochen)</returns>
    ''' <remarks>Wird nicht über Me.InvokeRequired abgefragt, benötigt DoEvents in Hauptklasse</remarks>
    Public Function Execute_Scalar_Oracle(ByVal vsql_statement As String _
                                        , ByVal vconnectionString As String _
                                        , ByVal check As Boolean _
                                        , ByVal profil_id As Integer) As Object
        Dim vsqlcount As Integer
        Dim vsqlresult As String
        Try
            ' The OLE DB provider comes from the connection string. Connection and command are
            ' both in Using blocks, so the Returns inside release both. The 1, 2 and 99 results
            ' follow the same rules as Execute_Scalar_SQLServer.
            Using connection As New OleDb.OleDbConnection(vconnectionString)
            connection.Open()
            Using command As New OleDb.OleDbCommand(vsql_statement, connection)

            If check = True Then
                vsqlcount = System.Convert.ToInt32(command.ExecuteScalar())

                Select Case vsqlcount
                    Case 1 'Value Found
                        Return (1)

                    Case Else
                        Return (2)
                End Select
            Else
                vsqlresult = command.ExecuteScalar()
                Return (vsqlresult)
            End If
            End Using
            End Using

        Catch ex As Exception
            MsgBox("Unvorhergesehener Fehler bei Execute_Scalar_Oracle" & vbNewLine & "Automatischer Index (j/n): " & check.ToString & vbNewLine & "Fehler:" & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Fehler bei Ausführen sql:")
            Insert_LogEntry(profil_id, "Unvorhergesehener Fehler bei Execute_Scalar_Oracle: " & ex.Message, System.Environment.UserName)
            ClassLogger.Add(" - Unvorhergesehener Fehler bei Execute_Scalar_Oracle" & vbNewLine & "Automatischer Index (j/n): " & check.ToString & vbNewLine & "Fehler: " & vbNewLine & ex.Message, True)
            ClassLogger.Add(" - SQL: " & vsql_statement, False)
            ClassLogger.Add(" - Connection: " & MaskConnectionString(vconnectionString), False)
            Return (99)
        End Try
    End Function
#End Region
End Class
End Namespace
