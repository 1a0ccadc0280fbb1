''' <summary>
''' Vehicle, Change vehicle, Trailer and Change trailer from the main window: the forces per axle,
''' their sums and the retardations on frmBrakePow and frmBraPowTra against the code's formulas
''' applied to the shipped rows, and the rules these jobs rest on.
''' </summary>
Public Class VehicleTrailerTests

    Private Shared ReadOnly Pressures As Integer() = {100, 200, 300, 450}

    ''' <summary>VEHICLE.fnCalculate_Br_Po with fnCalc_diam for a shipped brake row (brake_cyl,
    ''' lever, brake_diam) and tyre_factor: effective power kPa / 100 - 0.4, times 0.6 x brake_diam
    ''' x brake_cyl x 2.54² x 10 x lever / (12.7 x 526), times the factor in per cent, whole units.</summary>
    Private Shared Function VehicleForces(ByVal cyl As Integer, ByVal lever As Integer, ByVal diam As Integer, ByVal factor As Integer) As Integer()
        Return Pressures.Select(Function(kPa) CInt(Math.Round((kPa / 100 - 0.4) * 0.6 * diam * (cyl * 2.54 * 2.54 * 10) * lever / (12.7 * 526) * factor / 100, MidpointRounding.AwayFromZero))).ToArray()
    End Function

    ''' <summary>DBACCESS.fnGetTb_Trailer_Brake_rest: a shipped trailer row's effect_100 to
    ''' effect_450 times the tyre_factor in per cent, whole units.</summary>
    Private Shared Function TrailerForces(ByVal effects As Integer(), ByVal factor As Integer) As Integer()
        Return effects.Select(Function(effect) CInt(Math.Round(effect * factor / 100, MidpointRounding.AwayFromZero))).ToArray()
    End Function

    ''' <summary>Each axle's forces in lstB100 to lstB450, their sums in lblS100 to lblS450 and
    ''' the retardation (TRAILER.fnCalc_Retard: sum / (weight x 100), two decimals) in lstR100 to
    ''' lstR450, on frmBrakePow or frmBraPowTra.</summary>
    Private Shared Sub AssertResults(ByVal results As Form, ByVal axles As Integer()(), ByVal weight As Double)
        For p As Integer = 0 To 3
            Dim n As Integer = p
            Dim sum As Integer = axles.Sum(Function(a) a(n))
            Assert.Equal(axles.Select(Function(a) CStr(a(n))), Texts(results, "lstB" & Pressures(p)))
            Assert.Equal(CStr(sum), Trim(results.Controls.Find("lblS" & Pressures(p), True)(0).Text))
            Assert.Equal({Format(Math.Round(sum / (weight * 100), 2, MidpointRounding.AwayFromZero), "Fixed")}, Texts(results, "lstR" & Pressures(p)))
        Next
    End Sub

    Private Shared Function Texts(ByVal owner As Form, ByVal listName As String) As IEnumerable(Of String)
        Return CType(owner.Controls.Find(listName, True)(0), ListBox).Items.Cast(Of Object)().Select(Function(item) Trim(item.ToString())).ToList()
    End Function

    ''' <summary>An answer for frmBrakeAxle opened by Change: a brake row and a tyre, then, as a
    ''' user's pause does, lets its 50 ms timer copy the brake row to the lists that follow
    ''' lstBrDiam (the change reads lstLever) before Continue.</summary>
    Private Shared Function ChooseBrakeAxle(ByVal brakeRow As Integer, ByVal tyreRow As Integer) As Action(Of Form)
        Return Sub(f)
                   Dim brakes As frmBrakeAxle = CType(f, frmBrakeAxle)
                   brakes.lstBrDiam.SelectedIndex = brakeRow
                   brakes.lstRadie.SelectedIndex = tyreRow
                   Dim waited As Stopwatch = Stopwatch.StartNew()
                   Do While brakes.lstLever.SelectedIndex <> brakeRow AndAlso waited.ElapsedMilliseconds < 3000
                       Application.DoEvents()
                       Threading.Thread.Sleep(10)
                   Loop
                   brakes.cmdContinue.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub VehicleShowsTheForcesSumsAndRetardationOfTheChosenRows()
        ' regional 6x2 rows: 1 front 8 t (24, 150, 410), 3 rear 13 t (30, 150, 410), 5 tag 9 t
        ' (24, 150, 410); tyres 3 315/70R22.5 (106 %), 2 295/80R22.5 (103 %), 0 13R22.5 (96 %).
        EnterVehicle("regional", "6x2", {1, 3, 5}, {3, 2, 0}, "24")

        Dim results As frmBrakePow = frmBrakePow.DefInstance
        Assert.True(results.Visible)
        Assert.False(frmWeight.DefInstance.Visible)
        Assert.Equal({"front axle 8 t", "single reduction 13 t", "tag axle 9 t"}, Texts(results, "lstAxle"))
        Assert.Equal({"315/70R22.5", "295/80R22.5", "13R22.5"}, Texts(results, "lstDiam"))
        Assert.Equal("24", results.lblWeSum.Text)
        AssertResults(results, {VehicleForces(24, 150, 410, 106), VehicleForces(30, 150, 410, 103), VehicleForces(24, 150, 410, 96)}, 24)
        results.cmdExit.PerformClick()
        Assert.True(MainWindow().Visible)
    End Sub

    <Fact>
    Public Sub ChangeVehicleRecomputesOneAxleAndTheWeight()
        ' heavy 4x2 rows: 0 front 8 t (24, 150, 420), 1 front 9 t (24, 165, 420), 3 rear 16 t
        ' (30, 180, 420); tyres 0 13R22.5 (96 %), 1 275/70R22.5 (113 %), 3 315/70R22.5 (106 %).
        EnterVehicle("heavy", "4x2", {1, 3}, {1, 0}, "18.5")
        Dim results As frmBrakePow = frmBrakePow.DefInstance
        Dim rear As Integer() = VehicleForces(30, 180, 420, 96)
        AssertResults(results, {VehicleForces(24, 165, 420, 113), rear}, 18.5)

        Answering(Sub() results.cmdChange.PerformClick(),
                  Sub(f)
                      CType(f, frmChangVehicle).lstAxle.SelectedIndex = 0
                      CType(f, frmChangVehicle).cmdAxle.PerformClick()
                  End Sub, ChooseBrakeAxle(0, 3))
        Assert.Equal({"front axle 8 t", "hub reduction 16 t"}, Texts(results, "lstAxle"))
        AssertResults(results, {VehicleForces(24, 150, 420, 106), rear}, 18.5)

        Answering(Sub() results.cmdChange.PerformClick(), Sub(f) CType(f, frmChangVehicle).cmdWeight.PerformClick(), TypeWeight("30"))
        Assert.Equal("30", results.lblWeSum.Text)
        AssertResults(results, {VehicleForces(24, 150, 420, 106), rear}, 30)
        Assert.True(results.Visible)
        Assert.False(frmChangVehicle.DefInstance.Visible)
        results.cmdExit.PerformClick()
    End Sub

    <Fact>
    Public Sub TrailerShowsTheForcesSumsAndRetardationOfTheChosenRows()
        ' Trailer rows by brake_diam: 2 AXLE 7T (355) and 7 AXLE 9T (420, cylinder 30); tyres of
        ' their groups: 0 245/70R19.5 (103 %) of 350, 1 385/55R22.5 (108 %) of 420.
        EnterTrailer({2, 7}, {0, 1}, "24")

        Dim results As frmBraPowTra = frmBraPowTra.DefInstance
        Assert.True(results.Visible)
        Assert.False(frmWeightTra.DefInstance.Visible)
        Assert.Equal({"AXLE 7T", "AXLE 9T"}, Texts(results, "lstType"))
        Assert.Equal({"355", "420"}, Texts(results, "lstBrDiam"))
        Assert.Equal({"245/70R19.5", "385/55R22.5"}, Texts(results, "lstTyreDiam"))
        Assert.Equal("24", results.lblWeSum.Text)
        AssertResults(results, {TrailerForces({3333, 8887, 14441, 22772}, 103), TrailerForces({6571, 17523, 28475, 44903}, 108)}, 24)
        results.cmdExit.PerformClick()
        Assert.True(MainWindow().Visible)
    End Sub

    <Fact>
    Public Sub ChangeTrailerRecomputesOneAxleAndTheWeight()
        ' Rows 0 AXLE 6.5T (300, cylinder 16), 4 AXLE 8T (360, cylinder 24), 5 AXLE 10T (420);
        ' tyres 2 245/70R19.5 (95 %) of 300, 3 435/50R19.5 (93 %) of 350, 0 315/80R22.5 (100 %)
        ' of 420. Axle 2 becomes row 1 AXLE 6.5T (300, cylinder 20) with 215/75R17.5 (104 %).
        EnterTrailer({0, 4, 5}, {2, 3, 0}, "30")
        Dim results As frmBraPowTra = frmBraPowTra.DefInstance
        Dim first As Integer() = TrailerForces({2119, 5652, 9184, 14483}, 95)
        Dim third As Integer() = TrailerForces({7228, 19275, 31323, 49393}, 100)
        AssertResults(results, {first, TrailerForces({4055, 10814, 17573, 27712}, 93), third}, 30)

        Answering(Sub() results.cmdChange.PerformClick(),
                  Sub(f)
                      CType(f, frmChangTrail).lstAxle.SelectedIndex = 1
                      CType(f, frmChangTrail).cmdAxle.PerformClick()
                  End Sub,
                  Sub(f)
                      CType(f, frmBrakeTra).lstLever.SelectedIndex = 1
                      CType(f, frmBrakeTra).lstRadie.SelectedIndex = 0
                      CType(f, frmBrakeTra).cmdContinue.PerformClick()
                  End Sub)
        Assert.Equal({"300", "300", "420"}, Texts(results, "lstBrDiam"))
        Assert.Equal({"245/70R19.5", "215/75R17.5", "315/80R22.5"}, Texts(results, "lstTyreDiam"))
        Dim second As Integer() = TrailerForces({2649, 7065, 11480, 18104}, 104)
        AssertResults(results, {first, second, third}, 30)

        Answering(Sub() results.cmdChange.PerformClick(), Sub(f) CType(f, frmChangTrail).cmdWeight.PerformClick(), TypeWeight("12"))
        Assert.Equal("12", results.lblWeSum.Text)
        AssertResults(results, {first, second, third}, 12)
        Assert.True(results.Visible)
        Assert.False(frmChangTrail.DefInstance.Visible)
        results.cmdExit.PerformClick()
    End Sub

    <Fact>
    Public Sub ChangeVehicleFromEvaluateLeavesTheBrakePowerFormOnTop()
        ' city 4x2 rows 0 front 6.3 t (16, 135, 410) and 2 rear 10 t (20, 150, 410), tyre 1
        ' 275/70R22.5 (113 %); a trailer, so that Evaluate can run.
        EnterVehicle("city", "4x2", {0, 2}, {1, 1}, "18")
        frmBrakePow.DefInstance.cmdExit.PerformClick()
        EnterTrailer({0, 0}, {0, 0}, "18")
        frmBraPowTra.DefInstance.cmdExit.PerformClick()
        MainWindow().cmdEvaluate.PerformClick()
        frmLawDemands.DefInstance.lstLawDem.SelectedIndex = 0
        frmLawDemands.DefInstance.cmdContinue.PerformClick()
        Assert.True(frmEvaluate.DefInstance.Visible)

        ' The answer does what frmChange's Vehicle button does: the button's DialogResult closes
        ' the form only once the click is over (Mono hides it at once).
        Dim changeShownMeanwhile As Boolean = True
        Answering(Sub() frmEvaluate.DefInstance.cmdChange.PerformClick(),
                  Sub(f)
                      nDirection = 3
                      CHANGE.subChange_Vehicle()
                  End Sub,
                  Sub(f)
                      changeShownMeanwhile = frmChange.DefInstance.Visible
                      CType(f, frmChangVehicle).cmdWeight.PerformClick()
                  End Sub, TypeWeight("30"))

        Assert.False(changeShownMeanwhile)
        Assert.False(frmChange.DefInstance.Visible)
        Assert.False(frmEvaluate.DefInstance.Visible)
        Assert.True(frmBrakePow.DefInstance.Visible)
        AssertResults(frmBrakePow.DefInstance, {VehicleForces(16, 135, 410, 113), VehicleForces(20, 150, 410, 113)}, 30)
        frmBrakePow.DefInstance.cmdExit.PerformClick()
    End Sub

    <Fact>
    Public Sub VehicleWeightThatIsEmptyNotANumberOrOutOfRangeShowsItsMessageAndStays()
        EnterVehicle("city", "4x2", {0, 2}, {0, 0}, "18")
        Dim weight As frmWeight = frmWeight.DefInstance

        Dim shown As List(Of String) = Answering(Sub() frmBrakePow.DefInstance.cmdChange.PerformClick(),
                  Sub(f) CType(f, frmChangVehicle).cmdWeight.PerformClick(),
                  TypeWeight(""), Reply(DialogResult.OK), TypeWeight("abc"), Reply(DialogResult.OK),
                  TypeWeight("100.5"), Reply(DialogResult.OK), TypeWeight("100"))

        Assert.Equal({frmChangVehicle.DefInstance.Text,
                      weight.Text, globarrstrInfoTexts(35),
                      weight.Text, globarrstrInfoTexts(159) & vbLf & globarrstrInfoTexts(207),
                      weight.Text, globarrstrInfoTexts(191) & vbLf & globarrstrInfoTexts(39) & " 1-100 " & globarrstrInfoTexts(40),
                      weight.Text}, shown)
        Assert.False(weight.Visible)
        Assert.Equal(100.0!, globnWeightVeh)
        Assert.Equal("100", frmBrakePow.DefInstance.lblWeSum.Text)
        frmBrakePow.DefInstance.cmdExit.PerformClick()
    End Sub

    <Fact>
    Public Sub TrailerWeightThatIsEmptyNotANumberOrOutOfRangeShowsItsMessageAndStays()
        EnterTrailer({0}, {0}, "18")
        Dim weight As frmWeightTra = frmWeightTra.DefInstance

        ' The trailer's check rounds to whole tonnes first, so 0.4 is out of range.
        Dim shown As List(Of String) = Answering(Sub() frmBraPowTra.DefInstance.cmdChange.PerformClick(),
                  Sub(f) CType(f, frmChangTrail).cmdWeight.PerformClick(),
                  TypeWeight(""), Reply(DialogResult.OK), TypeWeight("x1"), Reply(DialogResult.OK),
                  TypeWeight("0.4"), Reply(DialogResult.OK), TypeWeight("1"))

        Assert.Equal({frmChangTrail.DefInstance.Text,
                      weight.Text, globarrstrInfoTexts(35),
                      weight.Text, globarrstrInfoTexts(159) & " " & globarrstrInfoTexts(207),
                      weight.Text, globarrstrInfoTexts(191) & vbLf & globarrstrInfoTexts(39) & " 1-100 " & globarrstrInfoTexts(40),
                      weight.Text}, shown)
        Assert.False(weight.Visible)
        Assert.Equal(1.0!, globnWeightTra)
        Assert.Equal("1", frmBraPowTra.DefInstance.lblWeSum.Text)
        frmBraPowTra.DefInstance.cmdExit.PerformClick()
    End Sub

    <Fact>
    Public Sub TrailerBrakeListsTheTyresOfItsDiameterGroupAndAnAxleNeedsBrakeAndTyre()
        MainWindow().cmdTrailer.PerformClick()
        frmAxnoTra.DefInstance.lstAxno.SelectedIndex = 0
        frmAxnoTra.DefInstance.cmdContinue.PerformClick()
        Dim brakes As frmBrakeTra = frmBrakeTra.DefInstance

        Assert.Equal({globarrstrInfoTexts(184)}, Answering(Sub() brakes.cmdContinue.PerformClick()))
        ' Row 3 is AXLE 8T with brake_diam 360, which lists the tyres of group 350.
        brakes.lstLever.SelectedIndex = 3
        Assert.Equal({"245/70R19.5", "265/70R19.5", "285/70R19.5", "435/50R19.5"}, Texts(brakes, "lstDiam"))
        Assert.Equal({"404", "418", "431", "449"}, Texts(brakes, "lstRadie"))
        Assert.Equal({globarrstrInfoTexts(185)}, Answering(Sub() brakes.cmdContinue.PerformClick()))
        brakes.lstLever.SelectedIndex = 0
        Assert.Equal({"215/75R17.5", "235/75R17.5", "245/70R19.5"}, Texts(brakes, "lstDiam"))
        Assert.True(brakes.Visible)
        brakes.cmdExit.PerformClick()
        Assert.True(MainWindow().Visible)
    End Sub

    <Fact>
    Public Sub VehicleNeedsProductConfigurationBrakeAndTyre()
        MainWindow().cmdVehicle.PerformClick()
        Dim choice As frmVehicleType = frmVehicleType.DefInstance
        Assert.Equal({globarrstrInfoTexts(181)}, Answering(Sub() choice.cmdContinue.PerformClick()))
        choice.lstProd.SelectedIndex = IndexOf(choice.lstProd, "city")
        Assert.Equal({globarrstrInfoTexts(182)}, Answering(Sub() choice.cmdContinue.PerformClick()))
        choice.lstAxleNo.SelectedIndex = IndexOf(choice.lstAxleNo, "4x2")
        choice.cmdContinue.PerformClick()

        Dim brakes As frmBrakeAxle = frmBrakeAxle.DefInstance
        Assert.Equal({globarrstrInfoTexts(184)}, Answering(Sub() brakes.cmdContinue.PerformClick()))
        brakes.lstBrDiam.SelectedIndex = 0
        Assert.Equal({globarrstrInfoTexts(21)}, Answering(Sub() brakes.cmdContinue.PerformClick()))
        Assert.Equal("1", brakes.lblNo.Text)
        Assert.True(brakes.Visible)
        brakes.cmdExit.PerformClick()
        Assert.True(MainWindow().Visible)
    End Sub

End Class
