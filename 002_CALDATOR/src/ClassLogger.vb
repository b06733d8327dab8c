Namespace CALDATOR
''' <summary>
''' Shared logger. Init fixes the file path once, and each Add opens the file, writes and closes it,
''' so no handle stays open between entries.
''' </summary>
Public Class ClassLogger

    Public Shared DateiSpeicherort As String = Nothing
    Public Shared DateiPrefix As String = ""
    Public Shared Datei As String = Nothing
    Public Shared logDateiname As String = ""
    Private Shared StreamWriter As System.IO.StreamWriter = Nothing
    Private Shared HasInformedAboutError As Boolean = False

    ''' <summary>
    ''' Legt die Datei und ihren Speicherort fest.
    ''' </summary>
    ''' <param name="speicherort">Pfad, in welchen die Log-Dateien geschrieben werden sollen. Wird ein leerer String "" übergeben, wird automatisch der standard Speicherort gewählt.</param>
    ''' <param name="prefix">Prefix, welches jeder Logdatei vor das Datum (yyyy_MM_dd) gesetzt wird.</param>
    ''' <remarks>Der gesetzte Speicherort muss von der Anwendung mit den aktuellen Berechtigungen beschreibbar sein. Es muss Speicherplatz noch ausreichend zur Verfügung stehen.</remarks>
    Public Shared Sub Init(ByVal speicherort As String, Optional ByVal prefix As String = "", Optional ByVal appendFile As Boolean = True)
        SetSpeicherort(speicherort)
        If Not prefix = "" Then SetPrefix(prefix)

        ' The file name is "<folder>\<prefix><yyyy_MM_dd>.txt".
        Dim log0filename As String = DateiSpeicherort & "\" & DateiPrefix & Date.Now.ToString("yyyy_MM_dd") & ".txt"
        Dim index As Integer = 1
        'prüfen wenn größer 5 MB nächste Datei verwenden
        While System.IO.File.Exists(log0filename)
            Dim fi As System.IO.FileInfo = New System.IO.FileInfo(log0filename)
            Dim l As Long = fi.Length
            If l > 5000000 Then
                ' The name is cut back to its folder before the next suffix is added, so the
                ' suffixes do not pile up, as in "(1)(2)".
                log0filename = System.IO.Path.GetDirectoryName(log0filename)
                log0filename &= "\" & DateiPrefix & Date.Now.ToString("yyyy_MM_dd") & "(" & index.ToString & ")" & ".txt"
                index += 1
            Else
                Exit While
            End If
        End While
        logDateiname = log0filename

        ' With appendFile False, the chosen file is emptied instead of appended to.
        If Not appendFile Then
            My.Computer.FileSystem.WriteAllText(logDateiname, String.Empty, False)
        End If
    End Sub

    ''' <summary>
    ''' Setzt einen neuen Speicherort für die Logdatei
    ''' </summary>
    ''' <param name="speicherort">Pfad, in welchen die Log-Dateien geschrieben werden sollen. Wird ein leerer String "" übergeben, wird automatisch der standard Speicherort gewählt.</param>
    ''' <remarks>Der gesetzte Speicherort muss von der Anwendung mit den aktuellen Berechtigungen beschreibbar sein. Es muss Speicherplatz noch ausreichend zur Verfügung stehen.</remarks>
    Public Shared Sub SetSpeicherort(ByVal speicherort As String)
        Dim DefaultDirectory As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(System.IO.Path.Combine(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "SelviRex\Process Manager\Log"))

        ' Only the default folder is created here. A supplied folder must already exist and be
        ' writable.
        If speicherort = "" Then
            If Not DefaultDirectory.Exists Then System.IO.Directory.CreateDirectory(DefaultDirectory.ToString)
            DateiSpeicherort = DefaultDirectory.ToString
        Else
            DateiSpeicherort = speicherort
        End If
    End Sub

    ''' <summary>
    ''' Setzt oder ändert das Präfix des Dateinamens der Logdatei.
    ''' </summary>
    ''' <param name="prefix">Prefix, welches jeder Logdatei vor das Datum (yyyy_MM_dd) gesetzt wird.</param>
    Public Shared Sub SetPrefix(ByVal prefix As String)
        DateiPrefix = prefix
    End Sub


    ''' <summary>
    ''' Fügt einen Eintrag einer Information zur Logdatei hinzu.
    ''' </summary>
    ''' <param name="information">Die Information, welche als Eintrag der Logdatei hinzugefügt werden soll.</param>
    Public Shared Sub Add(ByVal information As String, Optional ByVal ACHTUNG As Boolean = True)

        ' With ACHTUNG the entry gets a marker and timestamp, and without it the text is written
        ' unchanged. If opening or writing fails, the entry is lost and only the one-time message
        ' appears.
        If OpenFile() Then
            Try
                If ACHTUNG Then
                    StreamWriter.WriteLine("#ACHTUNG# (" & Date.Now & "): " & information)
                Else
                    StreamWriter.WriteLine(information)
                End If
                CloseFile()
            Catch ex As Exception
                Try
                    CloseFile()
                Catch
                End Try
                ShowErrorMessage()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub

    ''' <summary>
    ''' Fügt eine Exceptioninformation zur Logdatei hinzu.
    ''' </summary>
    ''' <param name="ex">Exceptioninformation, welche als Eintrag der Logdatei hinzugefügt werden soll.</param>
    Public Shared Sub Add(ByVal ex As Exception)
        If OpenFile() Then
            Try
                StreamWriter.WriteLine("##### Exception (" & Date.Now & ")")
                StreamWriter.WriteLine("##### Fehler: " & ex.Message & " Source [" & ex.Source & "]")

                CloseFile()
            Catch exc As Exception
                Try
                    CloseFile()
                Catch
                End Try
                ShowErrorMessage()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub

    ''' <summary>
    ''' Prüft ob internes Logdateiobjekt initialisiert, nicht vorhanden oder auf nicht vorhandenes Verzeichnis zeigt.
    ''' </summary>
    ''' <returns>True wenn Logdatei offen, sonst False.</returns>
    Private Shared Function OpenFile()
        Try
            ' DateiSpeicherort stays Nothing until Init or SetSpeicherort has run. In that case no
            ' writer is created and False is returned.
            If Not DateiSpeicherort = Nothing Then
                Dim logFilePath As String = logDateiname
                ' Appending an empty string creates a missing file without changing an existing
                ' one.
                My.Computer.FileSystem.WriteAllText(logFilePath, String.Empty, True)
                StreamWriter = New System.IO.StreamWriter(logFilePath, True, System.Text.Encoding.UTF8)
            End If

            If Not StreamWriter Is Nothing Then Return True Else Return False
        Catch
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Prüft ob internes Logdateiobjekt initialisiert, nicht vorhanden oder auf nicht vorhandenes Verzeichnis zeigt.
    ''' </summary>
    ''' <returns>True wenn Logdatei offen, sonst False.</returns>
    Private Shared Function OpenFile(ByVal DateiSpeicherort As String, ByVal DateiPrefix As String) As Object
        Try
            If Not DateiSpeicherort = Nothing Then
                Dim logFilePath As String = DateiSpeicherort & "\" & DateiPrefix & Date.Now.ToString("yyyy_MM_dd") & ".txt"
                My.Computer.FileSystem.WriteAllText(logFilePath, String.Empty, True)
                StreamWriter = New System.IO.StreamWriter(logFilePath, True, System.Text.Encoding.UTF8)
            End If

            If Not StreamWriter Is Nothing Then Return True Else Return False
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Schließt internes Logdateiobjekt, um es freizugeben.
    ''' </summary>
    Private Shared Sub CloseFile()
        ' The writer is reset to Nothing, also when closing it fails, so the next OpenFile reports
        ' only a writer it created itself.
        If Not StreamWriter Is Nothing Then
            Try
                StreamWriter.Close()
            Finally
                StreamWriter = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Testet ob die Logdatei beschrieben werden kann. Dazu wird sie geöffnet und ggf. vorher erstellt.
    ''' </summary>
    ''' <returns>True wenn erfolgreich, sonst False</returns>
    Public Shared Function CheckIsLogWritable()
        ' This opens and closes the file at once, creating it if it is missing.
        If OpenFile() Then
            Try
                CloseFile()
            Catch
                ShowErrorMessage()
                Return False
            End Try
        Else
            ShowErrorMessage()
            Return False
        End If

        Return True
    End Function


    ''' <summary>
    ''' Testet ob die Logdatei beschrieben werden kann. Dazu wird sie geöffnet und ggf. vorher erstellt.
    ''' </summary>
    ''' <returns>True wenn erfolgreich, sonst False</returns>
    Public Shared Function CheckIsLogWritable(ByVal vDateiSpeicherort As String, ByVal vDateiPrefix As String)
        If OpenFile(vDateiSpeicherort, vDateiPrefix) Then
            Try
                CloseFile()
            Catch
                ShowErrorMessage()
                Return False
            End Try
        Else
            ShowErrorMessage()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Zeigt einmalig die Fehlermeldung an, wenn die Logdatei nicht geöffnet, erstellt oder beschrieben werden kann.
    ''' </summary>
    Private Shared Sub ShowErrorMessage()
        ' The flag is shared and never reset, so the message appears at most once per process.
        If HasInformedAboutError = False Then
            MsgBox("Beim Öffnen der Logdatei ist ein Fehler aufgetreten. Bitte stellen Sie sicher das Sie sowohl über entsprechende Schreibrechte im Verzeichnis, als auch über ausreichend Speicherplatz zum Speichern der Logdatei verfügen." & vbNewLine & vbNewLine & _
                   "Es wird keine Logdatei angelegt oder beschrieben." & vbNewLine & vbNewLine & _
                   "Im folgenden werden Sie über Fehler, den Log betreffend nicht weiter informiert, um den Ablauf von " & My.Application.Info.ProductName & " nicht zu stören.", MsgBoxStyle.Information, "Fehler beim Öffnen der Logdatei")
            HasInformedAboutError = True
        End If
    End Sub

End Class
End Namespace
