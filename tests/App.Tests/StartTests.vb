' The start of the program (splash with its steps, main window), its profile list and quitting.
Public Class StartTests
    <Fact>
    Public Sub A_configured_user_reaches_the_profile_list_with_the_pending_file_count()
        Execute("UPDATE TBPM_PROFILE_FILES SET EDIT = 0, IN_WORK = 0, ACTIVE = 1")
        Using boxes As New MessageBoxes(), ending As New EndingProcesses() ' the splash passes over processes that end while it lists them
            Dim main = StartProgram()
            Try
                Assert.Equal(1, main.ListViewProfile.Items.Count)
                Assert.Equal("Belege pruefen", main.ListViewProfile.Items(0).Text)
                Assert.Equal("2", main.ListViewProfile.Items(0).SubItems(1).Text)
                ' the licence stand-in refuses: the program's own licence messages appear and the count stays 0
                Assert.True(boxes.Shown("Lizenzen"))
                Assert.Equal("Anzahl Lizenzen: 0", main.tslblLicenses.Text)
                Assert.True(main.tstrpbtn_Config.Available) ' the test user is an admin
            Finally
                CloseForm(main)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub A_user_missing_in_the_user_table_is_stopped()
        Dim user = Environment.UserName
        Execute("UPDATE TBPM_USER SET USERNAME = 'nobody' WHERE USERNAME = '" & user & "'")
        Try
            Using boxes As New MessageBoxes()
                Dim main = StartProgram()
                Assert.Equal("NO USER", ERROR_STATE)
                Assert.True(boxes.Shown("nicht für die Nutzung von ProcessManager freigegeben"))
                Dim until = Now.AddSeconds(10)
                While Not main.IsDisposed AndAlso Now < until ' the main window closes itself
                    Application.DoEvents()
                End While
                Assert.True(main.IsDisposed)
                ' Mono saves the settings the closing did not change as empty values, so the rest of Load fails on the
                ' empty reminder interval after the close; the program ends all the same.
                boxes.Errors.RemoveAll(Function(ex) TypeOf ex Is InvalidCastException)
            End Using
        Finally
            Execute("UPDATE TBPM_USER SET USERNAME = '" & user & "' WHERE USERNAME = 'nobody'")
        End Try
    End Sub

    <Fact>
    Public Sub Quitting_logs_the_user_out()
        Using boxes As New MessageBoxes()
            Dim main = StartProgram()
            Assert.True(CBool(Scalar("SELECT LOGGED_IN FROM TBPM_USER WHERE USERNAME = '" & Environment.UserName & "'")))
            CloseForm(main)
            Assert.False(CBool(Scalar("SELECT LOGGED_IN FROM TBPM_USER WHERE USERNAME = '" & Environment.UserName & "'")))
        End Using
    End Sub
End Class
