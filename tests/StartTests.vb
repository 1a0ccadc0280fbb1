Public Class StartTests

    <Fact>
    Public Sub StartShowsTheMainWindowWithCaptionsFromTheDatabase()
        Dim main As frmBromSta = MainWindow()
        Assert.Equal("Vehicle", main.cmdVehicle.Text)
        Assert.Equal("Exit", main.cmdExit.Text)
        Assert.Equal("engGB", globstrISO939)
    End Sub

End Class
