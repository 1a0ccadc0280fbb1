''' <summary>
''' Checks start-up in two ways: in the tests' own process, where captions and the language code
''' come from the database, and as a second program run.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsTheMainWindowWithCaptionsFromTheDatabase()
        Dim main As frmBromSta = MainWindow()
        Assert.Equal("Vehicle", main.cmdVehicle.Text)
        Assert.Equal("Exit", main.cmdExit.Text)
        Assert.Equal("engGB", globstrISO939)
    End Sub

    <Fact>
    Public Sub StartWithoutTheHostsLanguageSettingShowsTheMainWindow()
        Dim settings As String = "/etc/mono/registry/LocalMachine/software/torronix"
        ' Renaming hides the whole settings folder from the second run, and Finally moves it back
        ' even when the assertion throws.
        Directory.Move(settings, settings & ".away")
        Try
            Assert.Equal(0, SecondProgramExitCode())
        Finally
            Directory.Move(settings & ".away", settings)
        End Try
    End Sub

End Class
