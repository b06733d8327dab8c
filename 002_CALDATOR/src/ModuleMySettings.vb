Namespace CALDATOR
Module ModuleMySettings
    ' Config tool used "C:\Users\<username>\AppData\Roaming"
    Private ConfigPath As String = System.IO.Path.Combine(Application.UserAppDataPath, "UserConfig.xml")

    ' Connectionstrings
    Public MyConnectionString As String = ""
    Public UniversalViewer As String = ""
    Public PDFXChangeViewer As String = ""
    Public SumatraViewer As String = ""
    Public LogErrorsOnly As Boolean = True

    ''' <summary>
    ''' Matches the "3" default in CreateConfigTable; keep both in step.
    ''' </summary>
    Public PDFViewer_ZoomMode As Integer = 3

    ' vpdfviewer property to determine which pdf viewer to use
    Public vpdfviewer As String = "internal"

    ' Viewer property the name of the doc viewer to use
    Public Viewer As String = "docview"

    ' defines the names of the dms date entries stored in the index record array
    Public IDX_DMS_ERSTELLT As Object = "DMS erstellt"
    Public IDX_DMS_ERSTELLT_ZEIT As Object = "DMS erstellt (Zeit)"

    Public CURRENT_FILE As String = ""
    Public vWLaufwerk As String = "W"
    Public vVERSION_DELIMITER As String = "~"
    Public vFILE_DELIMITER As String = "_"

    ''' <summary>
    ''' loads the config values from the XML config file
    ''' </summary>
    ''' <returns></returns>
    Public Function Settings_Load()
        ' Returns a boxed Boolean: True once all rows are applied, False after an error message.
        Try
            Dim dt As DataTable
            ' create the config file if it does not exist
            If Not System.IO.File.Exists(ConfigPath) Then
                dt = CreateConfigTable()
                dt.WriteXml(ConfigPath)
            End If

            ' example from http://support.microsoft.com/kb/307587/EN-US
            dt = GetTablefromXML()
            ' Rows are matched by exact, case-sensitive name; unknown names are ignored, and a
            ' name listed twice leaves the later row's value in place.
            For Each r As DataRow In dt.Rows
                If r.Item("ConfigName").Equals("MyConnectionString") Then
                    Dim sqlBuilder As New System.Data.SqlClient.SqlConnectionStringBuilder()
                    sqlBuilder.ConnectionString = CStr(r.Item("Value"))
                    If sqlBuilder.ConnectionString <> "" Then
                        Dim ConnectionString As String
                        ' The builder normalises the string, so this matches only when the key
                        ' is written exactly as "Password=", which is the form the builder
                        ' itself produces.
                        If sqlBuilder.ConnectionString.Contains("Password=") Then
                            Dim Cipher As New ClassEncryption("<ENCRYPTION_KEY>") ' the key frmKonfig encrypts with
                            Dim decrypted As String
                            Try
                                decrypted = Cipher.DecryptData(sqlBuilder.Password)
                            Catch ex As Exception
                                ClassLogger.Add("- the Password could not be decrypted", False)
                                ' On a failed decryption the stored password is used as it
                                ' stands, so a file holding a plain password still connects.
                                decrypted = sqlBuilder.Password
                            End Try
                            ' Rebuilds from the raw row text so every other key keeps its
                            ' original spelling; only the password substring is swapped. If
                            ' the password text also occurs elsewhere in the string, those
                            ' occurrences are replaced too.
                            ConnectionString = r.Item("Value").ToString.Replace(sqlBuilder.Password, decrypted)
                        Else
                            ConnectionString = r.Item("Value").ToString
                        End If
                        MyConnectionString = ConnectionString
                        ' set the connectionstring in the database class (ClassDatabase)
                        ClassDatabase.Init()
                    Else
                        ' An empty stored value clears any connection string from an earlier
                        ' load and skips ClassDatabase.Init.
                        MyConnectionString = ""
                    End If
                ElseIf r.Item("ConfigName").Equals("LogErrorsOnly") Then
                    ' CBool accepts "True"/"False" text as written by CreateConfigTable; other
                    ' text throws and aborts the rest of the load.
                    LogErrorsOnly = CBool(r.Item("Value"))
                ElseIf r.Item("ConfigName").Equals("UniversalViewer") Then
                    UniversalViewer = CStr(r.Item("Value"))
                ElseIf r.Item("ConfigName").Equals("PDFXChangeViewer") Then
                    PDFXChangeViewer = CStr(r.Item("Value"))
                ElseIf r.Item("ConfigName").Equals("PDFViewer_ZoomMode") Then
                    ' Non-numeric text throws here, and rows after it are not applied.
                    PDFViewer_ZoomMode = CInt(r.Item("Value"))
                ElseIf r.Item("ConfigName").Equals("vpdfviewer") Then
                    vpdfviewer = CStr(r.Item("Value"))
                ElseIf r.Item("ConfigName").Equals("Viewer") Then
                    Viewer = CStr(r.Item("Value"))
                ElseIf r.Item("ConfigName").Equals("SumatraViewer") Then
                    SumatraViewer = CStr(r.Item("Value"))
                ElseIf r.Item("ConfigName").Equals("IDX_DMS_ERSTELLT") Then
                    IDX_DMS_ERSTELLT = r.Item("Value")
                ElseIf r.Item("ConfigName").Equals("IDX_DMS_ERSTELLT_ZEIT") Then
                    IDX_DMS_ERSTELLT_ZEIT = r.Item("Value")
                End If
            Next
        Catch ex As Exception
            MsgBox("Error in LoadMyConfig" & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' gets the XML data and returns a filled datatable
    ''' </summary>
    ''' <returns></returns>
    Private Function GetTablefromXML()
        Try
            Dim ds As New DataSet
            ds.ReadXml(ConfigPath)
            ' Only the first table is used; a file holding no table makes this throw, which
            ' shows the message and returns Nothing.
            Return ds.Tables(0)
        Catch ex As Exception
            MsgBox("Error in GetTablefromXML" & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' creates an empty config datatable
    ''' </summary>
    ''' <returns></returns>
    Private Function CreateConfigTable() As DataTable
        Try
            Dim dtConfig As New DataTable
            dtConfig.TableName = "MyConfig"

            Dim dc_unique_Id As DataColumn
            ' ID auto-increments from 0 in steps of 1, so the ten default rows get IDs 0 to 9
            ' and serve as the primary key.
            dc_unique_Id = dtConfig.Columns.Add("ID", GetType(Integer))
            dc_unique_Id.AutoIncrement = True
            dc_unique_Id.AutoIncrementSeed = 0
            dc_unique_Id.AutoIncrementStep = 1
            dtConfig.Columns.Add("ConfigName", GetType(String))
            dtConfig.Columns.Add("Value", GetType(String))

            dtConfig.PrimaryKey = New DataColumn() {dc_unique_Id}

            Dim row As DataRow

            row = dtConfig.NewRow
            row("ConfigName") = "MyConnectionString"
            row("Value") = ""
            dtConfig.Rows.Add(row)

            row = dtConfig.NewRow
            row("ConfigName") = "LogErrorsOnly"
            row("Value") = "True"
            dtConfig.Rows.Add(row)

            row = dtConfig.NewRow
            row("ConfigName") = "UniversalViewer"
            row("Value") = ""
            dtConfig.Rows.Add(row)

            row = dtConfig.NewRow
            row("ConfigName") = "PDFXChangeViewer"
            row("Value") = ""
            dtConfig.Rows.Add(row)

            row = dtConfig.NewRow
            row("ConfigName") = "SumatraViewer"
            row("Value") = ""
            dtConfig.Rows.Add(row)

            row = dtConfig.NewRow
            row("ConfigName") = "PDFViewer_ZoomMode"
            row("Value") = "3"
            dtConfig.Rows.Add(row)

            row = dtConfig.NewRow
            row("ConfigName") = "vpdfviewer"
            row("Value") = "internal"
            dtConfig.Rows.Add(row)

            row = dtConfig.NewRow
            row("ConfigName") = "Viewer"
            row("Value") = "docview"
            dtConfig.Rows.Add(row)

            row = dtConfig.NewRow
            row("ConfigName") = "IDX_DMS_ERSTELLT"
            row("Value") = "DMS erstellt"
            dtConfig.Rows.Add(row)

            row = dtConfig.NewRow
            row("ConfigName") = "IDX_DMS_ERSTELLT_ZEIT"
            row("Value") = "DMS erstellt (Zeit)"
            dtConfig.Rows.Add(row)

            ' Marks the rows unchanged before the caller writes the table to disk.
            dtConfig.AcceptChanges()

            Return dtConfig
        Catch ex As Exception
            MsgBox("Error in CreateConfigTable" & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' saves a single XML config setting.
    ''' </summary>
    ''' <param name="name"></param>
    ''' <param name="value"></param>
    ''' <returns></returns>
    Public Function SaveMySettingsValue(ByVal name As String, ByVal value As String)
        Try
            Dim dt As DataTable = GetTablefromXML()
            For Each r As DataRow In dt.Rows
                ' Only updates rows that already exist; an unknown name is silently not saved,
                ' but the file is still rewritten and True is returned.
                If Object.Equals(r.Item("ConfigName"), name) Then
                    r.Item("Value") = value
                End If
            Next
            dt.AcceptChanges()
            ' Rewrites the whole file from the table just read, so all other values are kept.
            dt.WriteXml(ConfigPath)
        Catch ex As Exception
            MsgBox("Error in SaveConfigValue" & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' loads the config values from the database
    ''' </summary>
    ''' <returns></returns>
    Public Function Settings_LoadBasicConfig()
        Try
            Dim dt As DataTable
            Dim sql As String = "select * from tbdd_Modules where NAME = 'Record-Organizer'"
            dt = ClassDatabase.Return_Datatable(sql, False)
            ' Exactly one matching module row is required; zero or several return False and
            ' leave the drive and delimiter defaults in place.
            If dt.Rows.Count = 1 Then
                ' STRING1 holds the drive letter, replacing the "W" default.
                vWLaufwerk = CStr(dt.Rows(0).Item("STRING1"))
                ' A DBNull in any of these columns converts to an empty string.
                vVERSION_DELIMITER = CStr(dt.Rows(0).Item("VERSION_DELIMITER"))
                vFILE_DELIMITER = CStr(dt.Rows(0).Item("FILE_DELIMITER"))
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox("Error in Settings_LoadBasicConfig" & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try

        Return True
    End Function
End Module
End Namespace
