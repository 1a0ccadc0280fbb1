''' <summary>
''' Save/Print (frmQuestionSave, frmTruckSave: files in TRUCK\ and rows in the files table), fetch
''' (frmEvaluate Fetch, frmFetchTruck), the brake specification print (frmPrintBrSpec,
''' frmBrakeSpec) and the main window's Exit.
''' </summary>
Public Class SaveFetchTests

    ''' <summary>Main window Save/Print; ticks the vehicle when a registration is given and the
    ''' trailer likewise, Yes, types them on frmTruckSave and presses Save. Returns the messages.</summary>
    Private Shared Function Save(ByVal regNo As String, ByVal descrip As String, ByVal regNoTra As String, ByVal descripTra As String, ByVal ParamArray answers() As Action(Of Form)) As List(Of String)
        MainWindow().cmdSavePrn.PerformClick()
        Dim question As frmQuestionSave = frmQuestionSave.DefInstance
        ' A user can tick only a box that is enabled.
        Assert.True(question.chkVehicle.Enabled OrElse regNo Is Nothing)
        Assert.True(question.chkTrailer.Enabled OrElse regNoTra Is Nothing)
        question.chkVehicle.Checked = regNo IsNot Nothing
        question.chkTrailer.Checked = regNoTra IsNot Nothing
        question.cmdYes.PerformClick()
        Dim form As frmTruckSave = frmTruckSave.DefInstance
        If regNo IsNot Nothing Then
            form.tbRegNo.Text = regNo
            form.tbDescrip.Text = descrip
        End If
        If regNoTra IsNot Nothing Then
            form.tbRegNoTra.Text = regNoTra
            form.tbDescripTra.Text = descripTra
        End If
        Return Answering(Sub() form.cmdSave.PerformClick(), answers)
    End Function

    ''' <summary>The description in the files row of a file name, Nothing when there is no row.</summary>
    Private Shared Function FilesRow(ByVal fileName As String) As String
        DBACCESS.fnOpenDatabase("Brake", 0, 0, 0)
        DBACCESS.TBOpen_Files()
        tb_Files.Index = "PrimaryKey"
        tb_Files.Seek("=", fileName)
        FilesRow = If(tb_Files.NoMatch, Nothing, CStr(tb_Files.Fields("description").Value))
        DBACCESS.TBClose_Files()
        DBACCESS.DBClose()
    End Function

    ''' <summary>Main window Evaluate with law 1.</summary>
    Private Shared Sub Evaluate()
        MainWindow().cmdEvaluate.PerformClick()
        frmLawDemands.DefInstance.lstLawDem.SelectedIndex = 0
        frmLawDemands.DefInstance.cmdContinue.PerformClick()
    End Sub

    ''' <summary>What frmEvaluate shows: the vehicle's retardation per pre-pressure, the trailer's,
    ''' and the verdict.</summary>
    Private Shared Function Figures() As String
        Dim form As frmEvaluate = frmEvaluate.DefInstance
        Dim lists() As ListBox = {form.lst0, form.lst5, form.lst10, form.lst20, form.lst30, form.lst40, form.lst50, form.lst60, form.lstTrail}
        Return String.Join(" | ", lists.Select(Function(l) String.Join(" ", l.Items.Cast(Of Object)()))) & " | " & form.lblMessage1.Text
    End Function

    ''' <summary>frmEvaluate Fetch (the click puts the focus on it): chooses the file on
    ''' frmFetchTruck and presses Continue; returns the description listed beside it.</summary>
    Private Shared Function Fetch(ByVal fileName As String) As String
        Dim listed As String = Nothing
        frmEvaluate.DefInstance.cmdFetch.Focus()
        Answering(Sub() frmEvaluate.DefInstance.cmdFetch.PerformClick(),
                  Sub(f)
                      Dim form As frmFetchTruck = CType(f, frmFetchTruck)
                      form.lstRegNo.SelectedIndex = IndexOf(form.lstRegNo, fileName)
                      listed = form.lstDescrip.Items(form.lstRegNo.SelectedIndex).ToString()
                      form.cmdContinue.PerformClick()
                  End Sub)
        Return listed
    End Function

    <Fact>
    Public Sub SaveWritesTheVehicleAndTrailerFilesAndTheirRows()
        EnterVehicleAndTrailer("18", "12")
        Assert.Empty(Save("sv 1", "City truck", "st 1", "Two axles"))
        Assert.True(MainWindow().Visible)
        Assert.False(frmTruckSave.DefInstance.Visible)
        Assert.Equal("CITY TRUCK", FilesRow("SV 1.VEH"))
        Assert.Equal("TWO AXLES", FilesRow("ST 1.TRA"))
        ' The first line of each file: the vehicle's product, configuration, axles and weight; the
        ' trailer's axles and weight.
        Assert.StartsWith("""" & globstrVehicle_Driver & """,""city"",2,18,", File.ReadAllLines(file_path & "SV 1.VEH")(0))
        Assert.StartsWith("2,12,", File.ReadAllLines(file_path & "ST 1.TRA")(0))
    End Sub

    <Fact>
    Public Sub SavingARegistrationAgainAsksAndUpdatesOnlyOnOK()
        EnterVehicle("city", "4x2", {0, 2}, {0, 0}, "18")
        Save("sv 2", "First", Nothing, Nothing)
        EnterVehicle("city", "4x2", {0, 2}, {0, 0}, "20")

        Assert.Equal({globarrstrInfoTexts(209)}, Save("sv 2", "Second", Nothing, Nothing, Reply(DialogResult.Cancel)))
        Assert.Equal("FIRST", FilesRow("SV 2.VEH"))
        Assert.Contains(",18,", File.ReadAllLines(file_path & "SV 2.VEH")(0))

        Assert.Equal({globarrstrInfoTexts(209)}, Save("sv 2", "Second", Nothing, Nothing, Reply(DialogResult.OK)))
        Assert.Equal("SECOND", FilesRow("SV 2.VEH"))
        Assert.Contains(",20,", File.ReadAllLines(file_path & "SV 2.VEH")(0))
        Assert.True(MainWindow().Visible)
    End Sub

    <Fact>
    Public Sub AnEmptyRegistrationShowsItsMessageAndExitThenNoReturnsToTheMainWindow()
        EnterVehicle("city", "4x2", {0, 2}, {0, 0}, "18")
        Assert.Equal({globarrstrInfoTexts(187)}, Save("", "No number", Nothing, Nothing))
        Dim form As frmTruckSave = frmTruckSave.DefInstance
        form.tbRegNo.Text = "   "
        Assert.Equal({globarrstrInfoTexts(187)}, Answering(Sub() form.cmdSave.PerformClick()))
        Assert.True(form.Visible)
        Assert.Null(FilesRow(".VEH"))

        form.cmdExit.PerformClick()
        Dim ask As frmPrintBrSpec = frmPrintBrSpec.DefInstance
        Assert.True(ask.Visible)
        Assert.False(form.Visible)
        ask.cmdNo.PerformClick()
        Assert.False(ask.Visible)
        Assert.True(MainWindow().Visible)
    End Sub

    <Fact>
    Public Sub SavePrintWithNothingEnteredShowsItsMessage()
        Dim main As frmBromSta = MainWindow()
        Dim axles As Short = globnDriver_AxleNo, axlesTra As Short = globnAxnoTra, choice As Short = globChoiceMade
        ' As just after the start, before a vehicle or trailer is entered.
        globnDriver_AxleNo = 0
        globnAxnoTra = 0
        globChoiceMade = 0
        Try
            Assert.Equal({globarrstrInfoTexts(251)}, Answering(Sub() main.cmdSavePrn.PerformClick()))
            Assert.True(main.Visible)
            Assert.False(frmQuestionSave.DefInstance.Visible)
        Finally
            globnDriver_AxleNo = axles
            globnAxnoTra = axlesTra
            globChoiceMade = choice
        End Try
    End Sub

    <Fact>
    Public Sub ATrailerEnteredAfterSavingTheVehicleAloneCanBeTicked()
        EnterVehicle("city", "4x2", {0, 2}, {0, 0}, "18")
        ' No trailer entered yet, as after the start.
        globnAxnoTra = 0
        MainWindow().cmdSavePrn.PerformClick()
        Assert.True(frmQuestionSave.DefInstance.chkVehicle.Enabled)
        Assert.False(frmQuestionSave.DefInstance.chkTrailer.Enabled)
        frmQuestionSave.DefInstance.cmdNo.PerformClick()
        Save("sv 3", "", Nothing, Nothing)

        EnterTrailer({0, 0}, {0, 0}, "12")
        Assert.Empty(Save(Nothing, Nothing, "st 3", ""))
        Assert.True(File.Exists(file_path & "ST 3.TRA"))
        Assert.Equal("", FilesRow("ST 3.TRA"))
    End Sub

    <Fact>
    Public Sub FetchedVehicleAndTrailerEvaluateToTheSameFiguresAsBeforeTheyWereSaved()
        EnterVehicleAndTrailer("18", "12")
        Evaluate()
        Dim before As String = Figures()
        Save("fv 1", "Fetch truck", "ft 1", "Fetch trailer")

        EnterVehicleAndTrailer("30", "25")
        Evaluate()
        Assert.NotEqual(before, Figures())

        ' As on frmEvaluate after the start: Graph waits for results, then Activated enables it.
        frmEvaluate.DefInstance.cmdGraf.Enabled = False
        Assert.Equal("FETCH TRUCK", Trim(Fetch("FV 1.VEH")))
        Assert.True(frmEvaluate.DefInstance.cmdGraf.Enabled)
        Assert.Equal("FETCH TRAILER", Trim(Fetch("FT 1.TRA")))
        Assert.True(frmEvaluate.DefInstance.Visible)
        Assert.False(frmFetchTruck.DefInstance.Visible)
        Assert.Equal(before, Figures())
        Assert.Equal("FV 1", globstrRegNo)
        Assert.Equal("FT 1", globstrRegNo_Tra)
        frmEvaluate.DefInstance.cmdExit.PerformClick()
    End Sub

    <Fact>
    Public Sub ExitWithSomethingEnteredAsksWhetherToSave()
        EnterVehicle("city", "4x2", {0, 2}, {0, 0}, "18")
        Dim main As frmBromSta = MainWindow()
        main.cmdExit.PerformClick()
        Dim question As frmQuestionSave = frmQuestionSave.DefInstance
        Assert.True(question.Visible)
        Assert.False(main.Visible)
        Assert.Equal(globarrstrInfoTexts(206), question.lblMessage1.Text)
        ' No here ends the program; back to the main window as from Save/Print instead.
        globn_SavePrint = 1
        question.cmdNo.PerformClick()
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub ExitWithNothingEnteredEndsTheProgramAtOnce()
        Assert.Equal(0, SecondProgramExitCode())
    End Sub

    <Fact>
    Public Sub BrakeSpecificationPrintsAPageWithTheCustomer()
        EnterVehicleAndTrailer("18", "12")
        Save("bs 1", "", "bt 1", "")
        MainWindow().cmdSavePrn.PerformClick()
        frmQuestionSave.DefInstance.cmdYes.PerformClick()
        frmTruckSave.DefInstance.cmdExit.PerformClick()
        frmPrintBrSpec.DefInstance.cmdYes.PerformClick()

        Dim spec As frmBrakeSpec = frmBrakeSpec.DefInstance
        Assert.True(spec.Visible)
        Assert.False(frmPrintBrSpec.DefInstance.Visible)
        Assert.Equal(CStr(Today), spec.tbDate.Text)
        Assert.Equal("BS 1", spec.tbRegNo.Text)
        Assert.Equal("BT 1", spec.tbRegNoTra.Text)
        Dim customer As String = "Customer " & Guid.NewGuid().ToString("N").Substring(0, 8)
        spec.tbCustomer.Text = customer
        Dim earlier() As String = PrintedPdfs()
        Dim seen As New List(Of Integer)
        Assert.Equal(2, Answering(Sub() spec.cmdPrint.PerformClick(), AddressOf PressOK, PrintFromPreview(earlier, seen)).Count)
        ' One page shown and nothing printed before the preview's Print; one PDF after it.
        Assert.Equal({1, 0}, seen)
        Dim pdfs() As String = PrintedPdfs().Except(earlier).ToArray()
        Assert.Single(pdfs)
        Dim printed As String = PrintedText(pdfs(0))
        Assert.Contains(UCase(customer), printed)
        Assert.Contains("BS 1", printed)
        Assert.Contains("BT 1", printed)
        Assert.False(spec.Visible)
        Assert.True(MainWindow().Visible)
    End Sub

End Class
