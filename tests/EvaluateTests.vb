''' <summary>
''' Evaluate (law choice, verdict from law_limit), the graph of the law corridor and the curves, and
''' the printed three-page report, for a city 4x2 vehicle with a two-axle trailer.
''' </summary>
Public Class EvaluateTests

    ' Shipped law_limit rows (law, vehicle id, pressure): bottom and top retardation. Laws 1 and 2
    ' use vehicle id 1 for both; law 3 uses id 2 for the vehicle and id 3 for the trailer.
    Private Shared ReadOnly LawLimit As New Dictionary(Of String, Single()) From {
        {"1/1/200", {11.25, 21.32}}, {"1/1/450", {39.38, 51}},
        {"3/2/200", {10, 23.55}}, {"3/2/450", {35, 56.25}},
        {"3/3/200", {8.86, 16.74}}, {"3/3/450", {31, 40}}}

    Private Shared Function WithinLaw(ByVal key As String, ByVal value As Single) As Boolean
        Return value >= LawLimit(key)(0) AndAlso value <= LawLimit(key)(1)
    End Function

    ''' <summary>Activated, as the window manager raises it when a form comes up (Xvfb has none);
    ''' frmEvaluate enables its Graph button and pressure list there.</summary>
    Private Shared Sub Activated(ByVal f As Form)
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
    End Sub

    ''' <summary>Chooses law 1, 2 or 3 on frmLawDemands and presses Continue.</summary>
    Private Shared Function ChooseLaw(ByVal law As Integer) As frmEvaluate
        frmLawDemands.DefInstance.lstLawDem.SelectedIndex = law - 1
        frmLawDemands.DefInstance.cmdContinue.PerformClick()
        Activated(frmEvaluate.DefInstance)
        Return frmEvaluate.DefInstance
    End Function

    ''' <summary>The user clicks an adjusted pressure, then leaves the list.</summary>
    Private Shared Sub PickAdjustedPressure(ByVal evaluation As frmEvaluate, ByVal index As Integer)
        evaluation.lstAdjPress.Focus()
        evaluation.lstAdjPress.SelectedIndex = index
        evaluation.cmdExit.Focus()
    End Sub

    Private Shared Function Verdict(ByVal textNo As Integer, ByVal pressureTextNo As Integer) As String
        Return globarrstrInfoTexts(textNo) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(pressureTextNo) & ")."
    End Function

    ''' <summary>The search of subSeek_PrePress_kPa at 200 kPa (effective power 1.6): from 60 kPa
    ''' down, the first pre-pressure whose lowered vehicle value is 0 to 1 (whole units) above the
    ''' trailer's.</summary>
    Private Shared Function FoundPrePressure(ByVal vehicle As Single, ByVal trailer As Single) As Integer
        For Each pre As Integer In {60, 50, 40, 30, 20, 10, 5}
            Dim lowered As Double = Math.Round(vehicle * Math.Round((160 - pre) / 160, 2, MidpointRounding.AwayFromZero), 2, MidpointRounding.AwayFromZero)
            Dim difference As Double = Math.Round(lowered - trailer)
            If difference >= 0 AndAlso difference < 2 Then Return pre
        Next
        Return 0
    End Function

    <Fact>
    Public Sub EvaluateShowsRetardationPerPrePressureAndTheLawVerdict()
        EnterVehicleAndTrailer("18", "18")
        frmBraPowTra.DefInstance.cmdExit.PerformClick()
        Dim main As frmBromSta = MainWindow()

        main.cmdEvaluate.PerformClick()
        Dim laws As frmLawDemands = frmLawDemands.DefInstance
        Assert.Equal({globarrstrInfoTexts(74), globarrstrInfoTexts(71), globarrstrInfoTexts(72)}, laws.lstLawDem.Items.Cast(Of String)())
        laws.cmdExit.PerformClick()
        Assert.True(main.Visible)
        Assert.False(laws.Visible)

        main.cmdEvaluate.PerformClick()
        Assert.Equal({globarrstrInfoTexts(142)}, Answering(Sub() laws.cmdContinue.PerformClick()))
        Assert.True(laws.Visible)

        Dim evaluation As frmEvaluate = ChooseLaw(1)
        Assert.True(evaluation.Visible)
        Dim vehicle200 As Single = arrgSumRet_200
        Assert.Equal(Format(vehicle200, "Fixed"), evaluation.lst0.Items(1))
        Assert.Equal(Format(vehicle200 * 0.94!, "Fixed"), evaluation.lst10.Items(1))
        Assert.Equal(Format(arrgSumRet_200_Tra, "Fixed"), evaluation.lstTrail.Items(1))
        ' 18 t brakes to below law 1's bottom at 200 kPa.
        Assert.False(WithinLaw("1/1/200", vehicle200))
        Assert.Equal(Verdict(256, 43), evaluation.lblMessage1.Text.TrimEnd(Chr(10)))

        ' At 100 kPa the value is within the law, but 450 kPa, always checked, is not.
        Assert.False(WithinLaw("1/1/450", arrgSumRet_450))
        PickAdjustedPressure(evaluation, 0)
        Assert.Equal(Verdict(256, 42), evaluation.lblMessage1.Text)

        evaluation.cmdExit.PerformClick()
        Assert.False(evaluation.Visible)
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub LawButtonOfTheTrailerEvaluatesAndTheLawDecides()
        EnterVehicleAndTrailer("11", "7")
        Dim vehicle200 As Single = arrgSumRet_200
        Dim trailer200 As Single = arrgSumRet_200_Tra
        Assert.True(WithinLaw("1/1/200", vehicle200) And WithinLaw("1/1/450", arrgSumRet_450) And WithinLaw("1/1/200", trailer200) And WithinLaw("1/1/450", arrgSumRet_450_Tra))

        frmBraPowTra.DefInstance.cmdLaw.PerformClick()
        Assert.True(frmLawDemands.DefInstance.Visible)
        Dim evaluation As frmEvaluate = ChooseLaw(1)
        Dim prePressure As Integer = FoundPrePressure(vehicle200, trailer200)
        Assert.NotEqual(0, prePressure)
        Assert.Equal(globarrstrInfoTexts(149) & " " & prePressure & " kPa (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(43) & ").", evaluation.lblMessage1.Text)

        ' Law 3 holds the trailer to its own, lower top at 200 kPa.
        evaluation.cmdExit.PerformClick()
        MainWindow().cmdEvaluate.PerformClick()
        Assert.True(WithinLaw("3/2/200", vehicle200))
        Assert.False(WithinLaw("3/3/200", trailer200))
        Assert.Equal(Verdict(256, 43), ChooseLaw(3).lblMessage1.Text.TrimEnd(Chr(10)))
        evaluation.cmdExit.PerformClick()
    End Sub

    <Fact>
    Public Sub LawLimitsIncludeTheirBoundsAndVehicleAndTrailerMayDifferByTwoAt200AndFourAt450()
        EnterVehicleAndTrailer("11", "7")
        frmBraPowTra.DefInstance.cmdLaw.PerformClick()
        Dim evaluation As frmEvaluate = ChooseLaw(3)
        Assert.True(DBACCESS.fnGetTb_Law_Limit(200, 16.74, 3))
        Assert.False(DBACCESS.fnGetTb_Law_Limit(200, 16.75, 3))
        Assert.True(DBACCESS.fnGetTb_Law_Limit(200, 16.75, 2))
        Assert.False(DBACCESS.fnGetTb_Law_Limit(200, 9.99, 2))

        Dim trailer200 As Single = Val(evaluation.lstTrail.Items(1))
        Dim trailer450 As Single = Val(evaluation.lstTrail.Items(3))
        Assert.True(EVALUATE.fnCheck_VehSum_TraSum(200, trailer200 - 1.99!, 0))
        Assert.False(EVALUATE.fnCheck_VehSum_TraSum(200, trailer200 + 2.05, 0))
        Assert.True(EVALUATE.fnCheck_VehSum_TraSum(450, trailer450 + 3.99!, 0))
        Assert.False(EVALUATE.fnCheck_VehSum_TraSum(450, trailer450 - 4.05, 0))

        ' A pre-pressure lowers the vehicle and raises the trailer: (160 -/+ 10) / 160, two decimals.
        Assert.Equal(0.94!, EVALUATE.fnPrePress(1.6, 10, 1))
        Assert.Equal(1.06!, EVALUATE.fnPrePress(1.6, 10, 2))
        evaluation.cmdExit.PerformClick()
    End Sub

    ''' <summary>The colour on screen within two pixels of a point of the graph's own coordinates
    ''' (times fScalefactor) on frmGraph's panel.</summary>
    Private Shared Function ColoursNear(ByVal x As Single, ByVal y As Single) As List(Of Color)
        Application.DoEvents()
        Dim panel As Panel = frmGraph.DefInstance.Panel1
        Dim shot As New Bitmap(5, 5)
        Dim corner As Point = panel.PointToScreen(New Point(CInt(x * fScalefactor) - 2, CInt(y * fScalefactor) - 2))
        Graphics.FromImage(shot).CopyFromScreen(corner, Point.Empty, shot.Size)
        Dim found As New List(Of Color)
        For i As Integer = 0 To 4
            For j As Integer = 0 To 4
                found.Add(shot.GetPixel(i, j))
            Next
        Next
        Return found
    End Function

    <Fact>
    Public Sub GraphDrawsTheChosenLawsCorridorAndTheCurvesAndRedrawsOnAChoice()
        EnterVehicleAndTrailer("11", "7")
        frmBraPowTra.DefInstance.cmdLaw.PerformClick()
        ChooseLaw(1).cmdGraf.PerformClick()
        Dim graph As frmGraph = frmGraph.DefInstance
        Assert.True(graph.Visible)
        Assert.Equal(globarrstrInfoTexts(74), graph.lblHeader.Text)
        Assert.Equal(0, graph.lstLawDem.SelectedIndex)

        Dim isRed As Predicate(Of Color) = Function(c) c.R > 150 And c.G < 110 And c.B < 110
        Dim isGrey As Predicate(Of Color) = Function(c) Math.Abs(CInt(c.R) - c.B) < 20 And c.R > 60 And c.R < 200
        Dim isLightBlue As Predicate(Of Color) = Function(c) c.R < 215 And c.G > 180 And c.B > 200 And c.B - c.R > 20
        ' The vehicle curve, x 78 to 118 for 100 to 200 kPa, y 264 less 4 per whole unit.
        Dim vehicleAt150 As Single = 264 - 2 * (CShort(arrgSumRet_100) + CShort(arrgSumRet_200))
        Assert.Contains(ColoursNear(98, vehicleAt150), isRed)
        ' Law 1's corridor rises to (248, 24); law 3's light blue one ends at (278, 54).
        Assert.Contains(ColoursNear(223, 54), isGrey)
        Assert.DoesNotContain(ColoursNear(248, 79), isLightBlue)

        graph.lstLawDem.SelectedIndex = 2
        Assert.Equal(3, globnLaw)
        Assert.Equal(globarrstrInfoTexts(72), graph.lblHeader.Text)
        Assert.Contains(ColoursNear(248, 79), isLightBlue)
        Assert.DoesNotContain(ColoursNear(223, 54), isGrey)

        ' Pre-pressure 60 lowers the vehicle curve to the values of lst60.
        graph.lstPreNo.SelectedIndex = IndexOf(graph.lstPreNo, "60")
        Dim lowered As Single = 264 - 2 * (CShort(arrgRet_60(1)) + CShort(arrgRet_60(2)))
        Assert.Equal(Val(frmEvaluate.DefInstance.lst60.Items(1)), arrgRet_60(2))
        Assert.Contains(ColoursNear(98, lowered), isRed)
        Assert.DoesNotContain(ColoursNear(98, vehicleAt150), isRed)

        graph.cmdExit.PerformClick()
        frmEvaluate.DefInstance.cmdExit.PerformClick()
    End Sub

    <Fact>
    Public Sub PrintFromTheGraphPrintsThreePagesWithWhatWasTypedAndTheResults()
        EnterVehicleAndTrailer("11", "7")
        frmBraPowTra.DefInstance.cmdLaw.PerformClick()
        ChooseLaw(2).cmdGraf.PerformClick()
        frmGraph.DefInstance.cmdPrint.PerformClick()
        Dim form As frmRegDescr = frmRegDescr.DefInstance
        Assert.True(form.Visible)
        Assert.Equal(CStr(Today), form.tbDate.Text)

        Dim customer As String = "Haulier " & Guid.NewGuid().ToString("N").Substring(0, 8)
        form.tbRegNo.Text = "ABC 123"
        form.tbDescrip.Text = "city tractor"
        form.tbRegNoTra.Text = "TRL 456"
        form.tbCustomer.Text = customer
        form.tbIssuer.Text = "Berg workshop"
        Dim earlier() As String = PrintedPdfs()
        Dim seen As New List(Of Integer)
        Assert.Equal(2, Answering(Sub() form.cmdContinue.PerformClick(), AddressOf PressOK, PrintFromPreview(earlier, seen)).Count)
        ' Three pages shown and nothing printed before the preview's Print; one PDF after it.
        Assert.Equal({3, 0}, seen)
        Assert.True(form.Visible AndAlso form.Enabled)
        Dim pdfs() As String = PrintedPdfs().Except(earlier).ToArray()
        Assert.Single(pdfs)
        Dim printed As String = PrintedText(pdfs(0))
        Assert.Contains(UCase(customer), printed)
        Assert.Equal(3, printed.Count(Function(c) c = ChrW(12)))
        For Each expected As String In {"ABC 123", "city tractor", "TRL 456", "BERG WORKSHOP", UCase(globarrstrInfoTexts(71)),
                                        Format(arrgSumRet_200, "#0.00"), Format(arrgSumRet_450_Tra, "#0.00"), Format(arrgRet_60(4), "#0.00"),
                                        CStr(arrnBrakeP_200(1) + arrnBrakeP_200(2))}
            Assert.Contains(expected, printed)
        Next
        form.cmdExit.PerformClick()
        frmGraph.DefInstance.cmdExit.PerformClick()
        frmEvaluate.DefInstance.cmdExit.PerformClick()
    End Sub

End Class
