''' <summary>The database rules the start and every job rest on: texts, language, the upgrade.</summary>
Public Class DatabaseTests

    ''' <summary>
    ''' The upgrade test puts brake.tmp here and expects only brake.mdb in this folder afterwards.
    ''' </summary>
    Private Shared ReadOnly BrakeFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "/Tech Tool/Toolbox/Brake/"

    ''' <summary>
    ''' Each test starts with the main window built and the Brake database open, so its tables can
    ''' be opened.
    ''' </summary>
    Public Sub New()
        MainWindow()
        DBACCESS.fnOpenDatabase("Brake", 0, 0, 0)
    End Sub

    <Fact>
    Public Sub TextRowsAreJoinedAndAMissingTextReadsEmpty()
        Assert.Equal("A file with this registration number already exists. Press OK to replace it or Cancel to go back.", DBACCESS.fnReadTextEntry("T0000174", "engGB"))
        ' fnReadTextEntry reports through bEveryThingsOK, which is left true for a text it finds
        ' and false for an unknown text number.
        Assert.True(CBool(bEveryThingsOK))
        Assert.Equal("", DBACCESS.fnReadTextEntry("T9999999", "engGB"))
        Assert.False(CBool(bEveryThingsOK))
    End Sub

    <Fact>
    Public Sub BlankLanguageFallsBackToEnglish()
        Dim settings = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\torronix\Toolbox\Settings")
        Try
            settings.SetValue("Language", " ")
            DBACCESS.subGetInfoTexts()
            Assert.Equal("engGB", globstrISO939)
            Assert.Equal("Vehicle", globarrstrInfoTexts(2))
        Finally
            ' The language is set back to engGB so that later tests read English texts.
            settings.SetValue("Language", "engGB")
            settings.Close()
        End Try
    End Sub

    <Fact>
    Public Sub StartReplacesTheDatabaseByWaitingUpgradeAndKeepsSavedFiles()
        DBACCESS.TBOpen_Files()
        ' A saved file and a tyre row are written before the upgrade; afterwards only the file
        ' must remain.
        Assert.True(DBACCESS.fnAddTB_Files("UPG123.VEH", "kept across the upgrade"))
        frmTabTyre.DefInstance.tbDiam.Text = "999R99"
        frmTabTyre.DefInstance.tbRadie.Text = "500"
        frmTabTyre.DefInstance.tbFactor.Text = "1.00"
        DBACCESS.TBOpen_Tyre()
        Assert.True(DBACCESS.fnAddTB_Tyre())
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Brake.MDB"), BrakeFolder & "brake.tmp")

        ' Building the main window runs the start-up, which replaces the database with brake.tmp;
        ' the form itself is not needed.
        Call New frmBromSta().Dispose()

        Assert.Equal({"brake.mdb"}, Directory.GetFiles(BrakeFolder).Select(AddressOf Path.GetFileName))
        DBACCESS.fnOpenDatabase("Brake", 0, 0, 0)
        DBACCESS.TBOpen_Files()
        tb_Files.Index = "PrimaryKey"
        tb_Files.Seek("=", "UPG123.VEH")
        Assert.False(tb_Files.NoMatch)
        Assert.Equal("kept across the upgrade", tb_Files.Fields("description").Value)
        DBACCESS.TBOpen_Tyre()
        tb_Tyre.Index = "PrimaryKey"
        ' The two values are matched against the first two key columns of PrimaryKey.
        tb_Tyre.Seek("=", "999R99", "500")
        Assert.True(tb_Tyre.NoMatch)
    End Sub

End Class
