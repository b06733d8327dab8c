' Runs the application's startup steps: logger setup, loading user settings, opening the database,
' initializing the windream wrapper, and the user login with license checks. Failures are reported
' through ERROR_STATE and message boxes rather than by throwing to the caller, so the caller must
' read the Boolean results and ERROR_STATE. InitUserLogin needs the database to be initialized
' first. It calls Refresh_Licence itself, so LICENSE_COUNT, LICENSE_EXPIRED and LICENSE_PROFILES
' are current before the logged-in count is compared.
Namespace CALDATOR
Public Class ClassInit
    Private _windreamPM As ClassPMWindream
    Public _lizenzManager As DLLLicenseManager.ClassLicenseManager
    Public Sub InitLogger()
        ' An empty path makes the logger use its default folder under local application data, and
        ' the user name becomes the log file prefix.
        ClassLogger.Init("", Environment.UserName)

        ClassLogger.Add("## ProcessManager für Windream gestartet - " & Now, False)

        ' LogErrorsOnly is forced to True and saved, so later runs skip the verbose entries
        ' guarded by it, such as the logged-in count below.
        If LogErrorsOnly = False Then
            LogErrorsOnly = True
            My.Settings.Save()

        End If

    End Sub

    Public Sub InitUserConfig()
        Settings_Load()
    End Sub
    Public Function InitDatabase()


        Dim initDB As Boolean

        ' Without a connection string, the configuration dialog is shown modally, and Init is
        ' tried once more afterwards whatever was entered there.
        If MyConnectionString <> String.Empty Then
            initDB = ClassDatabase.Init
        Else
            MsgBox("No Databaseconnection configured. (First Start or Appdata not accessible)" & vbNewLine & "Basic-Config will be loaded.", MsgBoxStyle.Information)
            ERROR_STATE = "NO DB-CONNECTION"
            frmKonfig.ShowDialog()
            initDB = ClassDatabase.Init
        End If


        ' The result is an untyped Object holding a Boolean, and a failed connection also sets
        ' ERROR_STATE for the caller.
        If initDB = False Then
            ERROR_STATE = "FAILED DBCONNECTION"
            MsgBox("Error in init database. (Connection failed) More information in the logfile.", MsgBoxStyle.Critical)
            Return False
        Else
            Return True

        End If
    End Function

    Public Function InitWindream()
        Try
            ' A new wrapper replaces any previous one on each call, and an exception from Init
            ' becomes a message box and a False result.
            _windreamPM = New ClassPMWindream
            _windreamPM.Init()
            Return True
        Catch ex As Exception
            MsgBox("Fehler bei Initialisieren von windream: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
            Return False

        End Try

    End Function


    Public Sub Refresh_Licence()
        Try

            _lizenzManager = New DLLLicenseManager.ClassLicenseManager("<LICENSE_PASSWORD>", "")
            ' The stored key is decoded into a '#'-separated string read as count, expiry date and
            ' profile limit. For example, parts 10, a date and 5 give LICENSE_COUNT 10 and
            ' LICENSE_PROFILES 5 unless the date has passed.
            Dim licenseInfo As String = ClassDatabase.Execute_Scalar("SELECT LIZENZEN FROM TBPM_KONFIGURATION WHERE (GUID = 1)", MyConnectionString, False)

            Dim decodedInfo = _lizenzManager.DecodeLicenseKey(licenseInfo)
            Dim licarray() As String = decodedInfo.ToString.Split("#")

            ' An empty stored key gives a count of 0, but the date and profile parts are still
            ' read afterwards; a parse or index exception goes to the catch, leaving the globals
            ' as far as they were set.
            If licenseInfo <> "" Then
                LICENSE_COUNT = CType(licarray(0), Integer)

            Else
                LICENSE_COUNT = 0
            End If


            ' Both sides are date-only, so a license ending today already counts as expired;
            ' expiry zeroes the count and sets LICENSE_EXPIRED, which later suppresses the
            ' over-limit check in InitUserLogin.
            If CType(licarray(1), Date) <= CType(Now.ToShortDateString, Date) Then
                MsgBox("Ihre Lizenz ist abgelaufen!" & vbCrLf & "Letztes Gültigkeitsdatum: " & licarray(1) & vbCrLf & "Die Lizenzanzahl wird auf 0 gesetzt" & vbCrLf & "Bitte setzen Sie sich mit SelviRex in Verbindung", MsgBoxStyle.Exclamation)
                LICENSE_EXPIRED = True
                LICENSE_COUNT = 0
            End If
            LICENSE_PROFILES = CType(licarray(2), Integer)


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fehler bei Licensemanager:")
        End Try

    End Sub

    Public Sub InitUserLogin()

        Try
            ' Both sides are lower-cased and single quotes are doubled for the SQL literal;
            ' MAX(GUID) yields one id even for duplicate names, and DBNull when none matches.
            Dim SQL As String = String.Format("SELECT MAX(GUID) FROM TBPM_USER WHERE LOWER(USERNAME) = LOWER('{0}')", Environment.UserName.Replace("'", "''"))
            ClassLogger.Add(">> Username: " & Environment.UserName, False)


            CURRENT_USERID = ClassDatabase.Execute_Scalar(SQL, MyConnectionString, True)

            ' DBNull and Nothing both mean an unknown user; the thrown exception is caught below,
            ' which keeps ERROR_STATE at "NO USER".
            If IsDBNull(CURRENT_USERID) = True Then


                ClassLogger.Add("User '" & Environment.UserName & "' not configured in Useradministration! (DBNull)", True)

                ERROR_STATE = "NO USER"
                Throw New Exception("You are not configured in the Useradministration." & vbNewLine & "Please contact the system administrator!")
            End If

            If IsNothing(CURRENT_USERID) = True Then


                ClassLogger.Add(" - User: " & Environment.UserName & " ' not configured in Useradministration! (nothing)", False)
                ERROR_STATE = "NO USER"
                Throw New Exception("You are not configured in the Useradministration." & vbNewLine & "Please contact the system administrator!")
            End If

            Refresh_Licence()


            'prüfen ob nicht mehr Profile als lizenziert vorhanden sind
            Dim SQL2 As String = "SELECT COUNT(GUID) FROM TBPM_PROFILE"
            Dim count As Object = ClassDatabase.Execute_Scalar(SQL2, MyConnectionString, True)
            ' This only warns, and the start continues even when more profiles exist than are
            ' licensed.
            If count > LICENSE_PROFILES Then
                MsgBox("Your amount of configurable profiles is limited to " & LICENSE_PROFILES.ToString & " profiles. You can not add more profiles!" & vbNewLine & "Please contact SelviRex for further licensedetails", MsgBoxStyle.Information)
            End If


            ' This update runs before the count below, so the current user is included in
            ' USERCOUNT_LOGGED_IN.
            SQL = String.Format("UPDATE TBPM_USER SET LOGGED_IN = 1, LOGGED_WHERE = '{0}' WHERE GUID = {1}", Environment.MachineName.Replace("'", "''"), CURRENT_USERID)
            ClassDatabase.Execute_non_Query(SQL, False)

            SQL = String.Format("SELECT ADMIN FROM TBPM_USER WHERE GUID = {0}", CURRENT_USERID)
            USER_IS_ADMIN = ClassDatabase.Execute_Scalar(SQL, MyConnectionString, True)

            SQL = "SELECT COUNT(*) AS Expr1 FROM TBPM_USER WHERE LOGGED_IN = 1"
            USERCOUNT_LOGGED_IN = ClassDatabase.Execute_Scalar(SQL, MyConnectionString, True)
            If LogErrorsOnly = False Then ClassLogger.Add(" >> Anzahl Angemeldete User: " & USERCOUNT_LOGGED_IN.ToString, False)

            ' For example, 5 licenses and 6 logged-in rows trigger the warning; a non-admin is
            ' then logged out again with ERROR_STATE "START INCOMPLETE", while an admin stays
            ' logged in.
            If (LICENSE_COUNT < USERCOUNT_LOGGED_IN) And LICENSE_EXPIRED = False Then
                MsgBox("Die Anzahl der aktuell angemeldeten User (" & USERCOUNT_LOGGED_IN.ToString & ") überschreitet die Anzahl der aktuellen Lizenzen!" & vbNewLine & _
                       "Anzahl der Lizenzen: " & LICENSE_COUNT.ToString & vbNewLine & "Bitte setzen Sie sich mit dem Systembetreuer in Verbindung!", MsgBoxStyle.Critical, "Achtung:")

                ClassLogger.Add(" >> Die Anzahl der aktuell angemeldeten User (" & USERCOUNT_LOGGED_IN.ToString & ") überschreitet die Anzahl der Lizenzen (" & LICENSE_COUNT & ") für Process Manager!", False)
                If Not USER_IS_ADMIN Then
                    SQL = String.Format("UPDATE TBPM_USER SET LOGGED_IN = 0, LOGGED_WHERE = '' WHERE GUID = {0}", CURRENT_USERID)
                    ClassDatabase.Execute_non_Query(SQL, True)
                    ClassLogger.Add(" - Wieder abgemeldet", False)
                    ERROR_STATE = "START INCOMPLETE"
                End If
            End If

        Catch ex As Exception
            ClassLogger.Add("Unexpected Error in InitUserLogin: " & ex.Message, True)
            ' Any other failure marks the start as incomplete without overwriting the more
            ' specific "NO USER".
            If ERROR_STATE <> "NO USER" Then ERROR_STATE = "START INCOMPLETE"
        End Try

    End Sub
End Class
End Namespace
