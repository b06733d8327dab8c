' The program's settings file UserConfig.xml (ModuleMySettings): loading it at a start and writing a value back.
Public Class SettingsTests
    <Fact>
    Public Sub Settings_Load_applies_the_file_and_SaveMySettingsValue_writes_a_value_back()
        Using boxes As New MessageBoxes()
            Try
                UseStandIn() ' writes the file with the stand-in's connection (plain password) and LogErrorsOnly False
                MyConnectionString = ""
                LogErrorsOnly = True
                Assert.Equal(True, ModuleMySettings.Settings_Load())
                ' a password that isn't encrypted is used as it stands
                Assert.Equal(ConnectionString, MyConnectionString)
                Assert.False(LogErrorsOnly)

                Assert.Equal(True, SaveMySettingsValue("LogErrorsOnly", "True"))
                Assert.Equal(True, ModuleMySettings.Settings_Load())
                Assert.True(LogErrorsOnly)
                Assert.Equal(ConnectionString, MyConnectionString) ' the other values stay
                Assert.False(boxes.Shown("Error in"))
            Finally
                UseStandIn()
            End Try
        End Using
    End Sub
End Class
