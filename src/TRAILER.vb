' Runs the trailer brake workflow across four forms: axle-count choice (frmAxnoTra), per-axle
' brake and tyre choice (frmBrakeTra), the brake power summary (frmBraPowTra) and weight entry
' (frmWeightTra). subTrailerClick starts it. Continuing from frmAxnoTra stores the axle count in
' globnAxnoTra and loads the brake table. Each continue on frmBrakeTra then either appends a new
' axle to the 1-based module arrays (nFunction = 0) or overwrites one (nFunction = 1). After the
' last axle the summary lists are rebuilt from those arrays and the weight is asked for.
' Retardation per column is the summed brake power divided by weight times 100. nIndAxle counts
' the axle being entered and nHighestNum_Tra the highest array slot filled; both must be reset
' together before the first axle. Timers keep the parallel list boxes on each form on the same row
' and scroll position.
Option Strict Off
Option Explicit On
Module TRAILER
    ''' <summary>
    ''' Divides the brake power by weight × 100, rounds to two decimals through a format string and
    ''' parses the text back to Single. Example: 1234 and 7 give 1234 / 700 = 1.762857, formatted
    ''' "01.76", returned 1.76. Because nPow_no is ByRef, the caller's variable is overwritten with
    ''' the result.
    ''' </summary>
    Public Function fnCalc_Retard(ByRef nPow_no As Single, ByRef nWeight As Single) As Single
        Dim x As Single
        Dim y As Single
        x = (nPow_no / (nWeight * 100))
        Dim sFormat As String
        sFormat = "####00.00"
        ' The "00.00" part forces two decimals and at least two integer digits; CSng then reads
        ' the rounded text back, so the result is the rounded value and not the raw quotient.
        y = CSng(Format(x, sFormat))
        nPow_no = y
        fnCalc_Retard = nPow_no
    End Function
    ''' <summary>
    ''' Checks the weight text box in three stages: empty, non-numeric, then outside
    ''' MIN_WEIGHT..MAX_WEIGHT. Each failure shows its own message, puts focus back in the box and
    ''' returns False. Only True lets subCont_Click_frmWeightTra store the weight.
    ''' </summary>
    Public Function fnCheckWeightTra() As Boolean
        Dim az As String
        Dim sCR As String
        sCR = vbLf
        ' The empty case is tested first so it gets its own message; IsNumeric("") would otherwise
        ' route it to the non-numeric message.
        If (frmWeightTra.DefInstance.tbWeight.Text = "") Then
            Msg = globarrstrInfoTexts(35)
            MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            frmWeightTra.DefInstance.tbWeight.Focus()
            fnCheckWeightTra = False
            Exit Function
        End If
        az = frmWeightTra.DefInstance.tbWeight.Text
        If IsNumeric(az) Then
            ' A decimal entry is rounded before the 1 to 100 test, while
            ' subCont_Click_frmWeightTra stores the text unrounded through CSng.
            If MIN_WEIGHT <= Math.Round(CDbl(az)) And MAX_WEIGHT >= Math.Round(CDbl(az)) Then
                fnCheckWeightTra = True
            Else
                ' vbLf puts the range text on its own line, and the limits are inserted from the
                ' constants, so the message follows any change to them.
                Msg = globarrstrInfoTexts(191) & sCR
                Msg = Msg & globarrstrInfoTexts(39) & Space(1)
                Msg = Msg & MIN_WEIGHT & "-" & MAX_WEIGHT & Space(1) & globarrstrInfoTexts(40)
                MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
                frmWeightTra.DefInstance.tbWeight.Focus()
                fnCheckWeightTra = False
            End If
        Else
            Msg = globarrstrInfoTexts(159) & " " & globarrstrInfoTexts(207)
            MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            frmWeightTra.DefInstance.tbWeight.Focus()
            fnCheckWeightTra = False
        End If
    End Function
    ''' <summary>
    ''' Recomputes the four retardation values from the summed brake power labels (lblS100..lblS450)
    ''' that subInitBrakePowTra writes. globnWeightTra must already be set. Example: lblS100 " 2500"
    ''' and weight 10 give 2500 / 1000 = 2.50 in lstR100.
    ''' </summary>
    Public Sub subCalc_Ret_Tra()
        Dim nNo As Short
        Dim nPow_no1 As Single
        Dim nPow_no2 As Single
        Dim nPow_no3 As Single
        Dim nPow_no4 As Single
        Dim nPow As Single
        Dim nRetard As Single
        ' subFillSumRetard appends rows, so the retardation lists must be emptied first or a
        ' second weight entry would add another row under each heading.
        subClearList_BraPowTra()
        ' Val reads the leading space that Str puts on the label text; an empty label reads as 0.
        nPow_no1 = Val(frmBraPowTra.DefInstance.lblS100.Text)
        nPow_no2 = Val(frmBraPowTra.DefInstance.lblS200.Text)
        nPow_no3 = Val(frmBraPowTra.DefInstance.lblS300.Text)
        nPow_no4 = Val(frmBraPowTra.DefInstance.lblS450.Text)
        ' The loop index is also the column selector passed to subFillSumRetard: 1 to 4 map to the
        ' 100, 200, 300 and 450 columns.
        For nNo = 1 To 4
            Select Case nNo
                Case 1
                    nPow = nPow_no1
                Case 2
                    nPow = nPow_no2
                Case 3
                    nPow = nPow_no3
                Case 4
                    nPow = nPow_no4
            End Select
            nRetard = fnCalc_Retard(nPow, globnWeightTra)
            subFillSumRetard(nRetard, nNo)
        Next nNo
    End Sub
    ''' <summary>
    ''' Empties the tyre diameter and radius lists so subShowTyre can refill them for a new brake
    ''' diameter without keeping old rows.
    ''' </summary>
    Public Sub subClearlst_BrakeTra()
        frmBrakeTra.DefInstance.lstDiam.Items.Clear()
        frmBrakeTra.DefInstance.lstRadie.Items.Clear()
    End Sub
    ''' <summary>
    ''' Empties every summary list so subInitBrakePowTra can rebuild them from the arrays; the lists
    ''' are filled only by appending.
    ''' </summary>
    Public Sub subClearlst_BraPowTra()
        frmBraPowTra.DefInstance.lstType.Items.Clear()
        frmBraPowTra.DefInstance.lstBrDiam.Items.Clear()
        frmBraPowTra.DefInstance.lstCyl.Items.Clear()
        frmBraPowTra.DefInstance.lstLever.Items.Clear()
        frmBraPowTra.DefInstance.lstTyreDiam.Items.Clear()
        frmBraPowTra.DefInstance.lstRadie.Items.Clear()
        frmBraPowTra.DefInstance.lstB100.Items.Clear()
        frmBraPowTra.DefInstance.lstB200.Items.Clear()
        frmBraPowTra.DefInstance.lstB300.Items.Clear()
        frmBraPowTra.DefInstance.lstB450.Items.Clear()
        frmBraPowTra.DefInstance.lstNo.Items.Clear()
        frmBraPowTra.DefInstance.lstNo2.Items.Clear()
        frmBraPowTra.DefInstance.lstR100.Items.Clear()
        frmBraPowTra.DefInstance.lstR200.Items.Clear()
        frmBraPowTra.DefInstance.lstR300.Items.Clear()
        frmBraPowTra.DefInstance.lstR450.Items.Clear()
        ' Also rewrites the weight label from globnWeightTra, so it shows the last stored weight
        ' rather than unvalidated text.
        frmBraPowTra.DefInstance.lblWeSum.Text = CStr(globnWeightTra)
    End Sub
    ''' <summary>
    ''' Continue handler for the axle-count form. Without a selection it warns and stays. Otherwise
    ''' it stores the count, opens the Brake database and loads the brake rows for globstrISO939. A
    ''' database open failure ends the application through End.
    ''' </summary>
    Public Sub subCont_Click_frmAxnoTra()
        Dim nNo As Short
        Cursor.Current = Cursors.WaitCursor
        With frmAxnoTra.DefInstance
            If .lstAxno.SelectedIndex < 0 Then
                Msg = globarrstrInfoTexts(47)
                MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
                .lstAxno.Focus()
                Cursor.Current = Cursors.Default
                Exit Sub
            End If
            nNo = .lstAxno.SelectedIndex
            ' Items were added with Str, e.g. " 3"; Val skips the leading space and yields 3.
            globnAxnoTra = Val(.lstAxno.Items(nNo).ToString)
            If fnOpenDatabase("Brake", 0, 0, 0) = False Then
                Cursor.Current = Cursors.Default
                End
                Exit Sub
            Else
                TBOpenTrailer_Brake()
                If fnGetTb_Trailer_Brake(globstrISO939) Then
                    TBCloseTrailer_Brake()
                    ' Both counters are reset before subInitiateBrakeTra, which raises nIndAxle to
                    ' 1. The first axle is then labelled 1, and subFillArrayAxle_br_Tra writes it
                    ' to slot 1.
                    nHighestNum_Tra = 0
                    nIndAxle = 0
                    subInitiateBrakeTra()
                    subfillTextBrakeTra()
                    Cursor.Current = Cursors.Default
                    .Hide()
                    frmBrakeTra.DefInstance.Show()
                End If
            End If
        End With
    End Sub
    Public Sub subClearList_BraPowTra()
        frmBraPowTra.DefInstance.lstR100.Items.Clear()
        frmBraPowTra.DefInstance.lstR200.Items.Clear()
        frmBraPowTra.DefInstance.lstR300.Items.Clear()
        frmBraPowTra.DefInstance.lstR450.Items.Clear()
    End Sub
    ''' <summary>
    ''' Continue handler for the brake form. It requires both a lever row and a tyre radius row to
    ''' be selected, because the array fill routines index the lists with those selections.
    ''' nFunction then picks append (0) or overwrite (1); any other value does nothing.
    ''' </summary>
    Public Sub subCont_Click_frmBrakeTra()
        Dim nNo As Short
        Dim nNoD As Short
        Cursor.Current = Cursors.WaitCursor
        With frmBrakeTra.DefInstance
            nNo = .lstLever.SelectedIndex
            nNoD = .lstRadie.SelectedIndex
            If .lstLever.SelectedIndex < 0 Then
                Msg = globarrstrInfoTexts(184)
                MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Cursor.Current = Cursors.Default
                .lstLever.Focus()
            Else
                If .lstRadie.SelectedIndex < 0 Then
                    Msg = globarrstrInfoTexts(185)
                    MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Cursor.Current = Cursors.Default
                    .lstRadie.Focus()
                Else
                    If nFunction = 0 Then
                        subNewSelectionTra()
                    Else
                        If nFunction = 1 Then
                            subChangeSelectionTra()
                        End If
                    End If
                End If
            End If
        End With
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' After validation, stores the weight as Single and copies the raw text to the summary label.
    ''' It then hides the dialog and fills the retardation lists.
    ''' </summary>
    Public Sub subCont_Click_frmWeightTra()
        Cursor.Current = Cursors.WaitCursor
        If fnCheckWeightTra() Then
            globnWeightTra = CSng(frmWeightTra.DefInstance.tbWeight.Text)
            frmBraPowTra.DefInstance.lblWeSum.Text = frmWeightTra.DefInstance.tbWeight.Text
            frmWeightTra.DefInstance.Hide()
            subCalc_Ret_Tra()
        End If
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Switches from the summary to the legal demands form. The summary timer is stopped before
    ''' hiding so its list synchronising does not keep running on a hidden form.
    ''' </summary>
    Public Sub subContr_Trailer()
        Cursor.Current = Cursors.WaitCursor
        EVALUATE.subFill_Text_Law()
        Cursor.Current = Cursors.Default
        frmLawDemands.DefInstance.Show()
        frmBraPowTra.DefInstance.Timer1.Enabled = False
        frmBraPowTra.DefInstance.Hide()
    End Sub
    ''' <summary>
    ''' Returns from the axle-count form to the start form and focuses its evaluate button.
    ''' </summary>
    Public Sub subExit_Click_AxnoTra()
        Cursor.Current = Cursors.Default
        frmBromSta.DefInstance.Show()
        With frmAxnoTra.DefInstance
            .Hide()
        End With
        frmBromSta.DefInstance.cmdEvaluate.Focus()
    End Sub
    ''' <summary>
    ''' Leaves the summary for the start form, stopping the summary's synchronising timer first.
    ''' </summary>
    Public Sub subExit_Click_BrakePowTR()
        Cursor.Current = Cursors.Default
        frmBromSta.DefInstance.Show()
        frmBromSta.DefInstance.cmdEvaluate.Focus()
        frmBraPowTra.DefInstance.Timer1.Enabled = False
        frmBraPowTra.DefInstance.Hide()
    End Sub
    ''' <summary>
    ''' Leaves the brake form for the start form, stopping that form's synchronising timer.
    ''' </summary>
    Public Sub subExit_Click_frmBrakeTra()
        Cursor.Current = Cursors.Default
        frmBromSta.DefInstance.Show()
        frmBrakeTra.DefInstance.Timer1.Enabled = False
        frmBrakeTra.DefInstance.Hide()
    End Sub
    ''' <summary>
    ''' Cancels weight entry and shows the summary again; globnWeightTra and the retardation lists
    ''' stay as they were.
    ''' </summary>
    Public Sub subExit_Click_WeightTra()
        frmWeightTra.DefInstance.Hide()
        Cursor.Current = Cursors.Default
        frmBraPowTra.DefInstance.Show()
    End Sub
    ''' <summary>
    ''' Overwrites array slot nNo with the current brake form selections. The lever index reads a
    ''' row from lstType, lstAxle, lstCyl and lstLever, which subTimer1Event_Tra keeps aligned. The
    ''' radius index reads lstDiam and lstRadie. nNo must lie within the arrays' bounds, set to 10
    ''' by subFillArrayAxle_br_Tra.
    ''' </summary>
    Public Sub subFillArrAxle_Tra_Chang(ByVal nNo As Short)
        Dim nSelect As Short
        nSelect = frmBrakeTra.DefInstance.lstLever.SelectedIndex
        arrstrType_Tra(nNo) = frmBrakeTra.DefInstance.lstType.Items(nSelect).ToString
        ' "V/Rad henger
        arrnBrakeDiam_Tra(nNo) = Val(frmBrakeTra.DefInstance.lstAxle.Items(nSelect).ToString)
        arrnBrake_cyl_Tra(nNo) = Val(frmBrakeTra.DefInstance.lstCyl.Items(nSelect).ToString)
        arrnLever_Tra(nNo) = Val(frmBrakeTra.DefInstance.lstLever.Items(nSelect).ToString)
        nSelect = frmBrakeTra.DefInstance.lstRadie.SelectedIndex
        arrstrTyre_diam_Tra(nNo) = frmBrakeTra.DefInstance.lstDiam.Items(nSelect).ToString
        arrgTyre_radie_Tra(nNo) = CSng(frmBrakeTra.DefInstance.lstRadie.Items(nSelect).ToString)
        ' The tyre factor is not in the item text; it is the ItemData of the cListBoxItem stored
        ' in lstRadie.
        arrnTyre_factor_Tra(nNo) = (CType(frmBrakeTra.DefInstance.lstRadie.Items(frmBrakeTra.DefInstance.lstRadie.SelectedIndex), UTIL.cListBoxItem).ItemData)
    End Sub
    Public Sub subFillArrayAxle_br_Tra()
        '----------------------------------------
        '12-09-09 nAdress, sDirection togs bort
        '----------------------------------------
        Dim nSelect As Short
        ' ReDim Preserve to an upper bound of 10 keeps axles already stored. Slot 0 stays unused,
        ' and slots 1 to 10 match the ten axle counts offered by subInitiateTrailer.
        ReDim Preserve arrstrType_Tra(10)
        ReDim Preserve arrnBrakeDiam_Tra(10)
        ReDim Preserve arrnBrake_cyl_Tra(10)
        ReDim Preserve arrnLever_Tra(10)
        ReDim Preserve arrstrTyre_diam_Tra(10)
        ReDim Preserve arrgTyre_radie_Tra(10)
        ReDim Preserve arrnTyre_factor_Tra(10)
        ' Incremented before writing, so the n-th axle entered lands in slot n. subInitBrakePowTra
        ' later loops 1..nHighestNum_Tra over the same slots.
        nHighestNum_Tra = nHighestNum_Tra + 1
        nSelect = frmBrakeTra.DefInstance.lstLever.SelectedIndex
        arrstrType_Tra(nHighestNum_Tra) = frmBrakeTra.DefInstance.lstType.Items(nSelect).ToString        ' "V/Rad henger
        arrnBrakeDiam_Tra(nHighestNum_Tra) = Val(frmBrakeTra.DefInstance.lstAxle.Items(nSelect).ToString)
        arrnBrake_cyl_Tra(nHighestNum_Tra) = Val(frmBrakeTra.DefInstance.lstCyl.Items(nSelect).ToString)
        arrnLever_Tra(nHighestNum_Tra) = Val(frmBrakeTra.DefInstance.lstLever.Items(nSelect).ToString)
        nSelect = frmBrakeTra.DefInstance.lstRadie.SelectedIndex
        arrstrTyre_diam_Tra(nHighestNum_Tra) = frmBrakeTra.DefInstance.lstDiam.Items(nSelect).ToString
        arrgTyre_radie_Tra(nHighestNum_Tra) = CSng(frmBrakeTra.DefInstance.lstRadie.Items(nSelect).ToString)
        arrnTyre_factor_Tra(nHighestNum_Tra) = (CType(frmBrakeTra.DefInstance.lstRadie.Items(frmBrakeTra.DefInstance.lstRadie.SelectedIndex), UTIL.cListBoxItem).ItemData)
    End Sub
    ''' <summary>
    ''' Sets the summary captions from globarrstrInfoTexts. Texts 42 to 45 serve both the brake
    ''' power and retardation column headings, and text 27 heads both number columns.
    ''' </summary>
    Public Sub subFillScreenBraPowTra()
        frmBraPowTra.DefInstance.cmdExit.Text = globarrstrInfoTexts(17)
        frmBraPowTra.DefInstance.cmdChange.Text = globarrstrInfoTexts(91)
        frmBraPowTra.DefInstance.cmdLaw.Text = globarrstrInfoTexts(211)
        frmBraPowTra.DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
        frmBraPowTra.DefInstance.lblHeader.Text = globarrstrInfoTexts(52)
        frmBraPowTra.DefInstance.lblNo.Text = globarrstrInfoTexts(27)
        frmBraPowTra.DefInstance.lblNo2.Text = globarrstrInfoTexts(27)
        frmBraPowTra.DefInstance.lblType.Text = globarrstrInfoTexts(51)
        frmBraPowTra.DefInstance.lblBrakeDiam.Text = globarrstrInfoTexts(50)
        frmBraPowTra.DefInstance.lblCyl.Text = globarrstrInfoTexts(25)
        frmBraPowTra.DefInstance.lblLever.Text = globarrstrInfoTexts(26)
        frmBraPowTra.DefInstance.frAxle.Text = globarrstrInfoTexts(53)
        frmBraPowTra.DefInstance.frBrake.Text = globarrstrInfoTexts(37)
        frmBraPowTra.DefInstance.frRetard.Text = globarrstrInfoTexts(38)
        frmBraPowTra.DefInstance.lblTyreDiam.Text = globarrstrInfoTexts(29)
        frmBraPowTra.DefInstance.lblRadie.Text = globarrstrInfoTexts(30)
        frmBraPowTra.DefInstance.lblB100.Text = globarrstrInfoTexts(42)
        frmBraPowTra.DefInstance.lblB200.Text = globarrstrInfoTexts(43)
        frmBraPowTra.DefInstance.lblB300.Text = globarrstrInfoTexts(44)
        frmBraPowTra.DefInstance.lblB450.Text = globarrstrInfoTexts(45)
        frmBraPowTra.DefInstance.lblR100.Text = globarrstrInfoTexts(42)
        frmBraPowTra.DefInstance.lblR200.Text = globarrstrInfoTexts(43)
        frmBraPowTra.DefInstance.lblR300.Text = globarrstrInfoTexts(44)
        frmBraPowTra.DefInstance.lblR450.Text = globarrstrInfoTexts(45)
        frmBraPowTra.DefInstance.lblWeight.Text = globarrstrInfoTexts(39)
    End Sub
    ''' <summary>
    ''' Appends one retardation value to the list for column no (1 to 4) and keeps it in the
    ''' matching global. "Fixed" shows two decimals, e.g. 2.5 as "2.50". Other values of no are
    ''' ignored.
    ''' </summary>
    Public Sub subFillSumRetard(ByVal nSumRet_no As Single, ByVal no As Short)
        If (no = 1) Then
            frmBraPowTra.DefInstance.lstR100.Items.Add(Format(nSumRet_no, "Fixed"))
            arrgSumRet_100_Tra = nSumRet_no
        ElseIf (no = 2) Then
            frmBraPowTra.DefInstance.lstR200.Items.Add(Format(nSumRet_no, "Fixed"))
            arrgSumRet_200_Tra = nSumRet_no
        ElseIf (no = 3) Then
            frmBraPowTra.DefInstance.lstR300.Items.Add(Format(nSumRet_no, "Fixed"))
            arrgSumRet_300_Tra = nSumRet_no
        ElseIf (no = 4) Then
            frmBraPowTra.DefInstance.lstR450.Items.Add(Format(nSumRet_no, "Fixed"))
            arrgSumRet_450_Tra = nSumRet_no
        End If
    End Sub
    ''' <summary>
    ''' Sets the captions of the axle-count form.
    ''' </summary>
    Public Sub subfillTextAxnoTra()
        frmAxnoTra.DefInstance.cmdContinue.Text = globarrstrInfoTexts(17)
        frmAxnoTra.DefInstance.cmdExit.Text = globarrstrInfoTexts(215)
        frmAxnoTra.DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
        frmAxnoTra.DefInstance.frAxnoTra.Text = globarrstrInfoTexts(47)
        frmAxnoTra.DefInstance.lblHeader.Text = globarrstrInfoTexts(46)
    End Sub
    ''' <summary>
    ''' Sets the captions of the brake form.
    ''' </summary>
    Public Sub subfillTextBrakeTra()
        frmBrakeTra.DefInstance.cmdContinue.Text = globarrstrInfoTexts(17)
        frmBrakeTra.DefInstance.cmdExit.Text = globarrstrInfoTexts(215)
        frmBrakeTra.DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
        frmBrakeTra.DefInstance.fraMessage1.Text = globarrstrInfoTexts(21)
        frmBrakeTra.DefInstance.lblHeader.Text = globarrstrInfoTexts(49)
        frmBrakeTra.DefInstance.frAxelNo.Text = globarrstrInfoTexts(27)
        frmBrakeTra.DefInstance.lblProduct.Text = globarrstrInfoTexts(51)
        frmBrakeTra.DefInstance.lblBrakeDiam.Text = globarrstrInfoTexts(50)
        frmBrakeTra.DefInstance.lblBrakeCyl.Text = globarrstrInfoTexts(25)
        frmBrakeTra.DefInstance.lbllever.Text = globarrstrInfoTexts(26)
        frmBrakeTra.DefInstance.frTyre.Text = globarrstrInfoTexts(56)
        frmBrakeTra.DefInstance.lblDiam.Text = globarrstrInfoTexts(29)
        frmBrakeTra.DefInstance.lblRadie.Text = globarrstrInfoTexts(30)
        frmBrakeTra.DefInstance.frBrake.Text = globarrstrInfoTexts(22)
    End Sub
    ''' <summary>
    ''' Starts the summary's 50 ms synchronising timer and adds one row per stored axle to each
    ''' list. It also totals the four brake power columns into lblS100..lblS450, which
    ''' subCalc_Ret_Tra reads. The totals start at 0 as Single locals. Example: two axles with 1200
    ''' and 1300 in the 100 column give lblS100 " 2500".
    ''' </summary>
    Public Sub subInitBrakePowTra()
        Dim nNo As Short
        Dim nB100 As Single
        Dim nB200 As Single
        Dim nB300 As Single
        Dim nB450 As Single
        frmBraPowTra.DefInstance.Timer1.Interval = 50
        frmBraPowTra.DefInstance.Timer1.Enabled = True
        For nNo = 1 To nHighestNum_Tra
            frmBraPowTra.DefInstance.lstType.Items.Add(arrstrType_Tra(nNo))
            frmBraPowTra.DefInstance.lstBrDiam.Items.Add(Str(arrnBrakeDiam_Tra(nNo)))
            frmBraPowTra.DefInstance.lstCyl.Items.Add(Str(arrnBrake_cyl_Tra(nNo)))
            frmBraPowTra.DefInstance.lstLever.Items.Add(Str(arrnLever_Tra(nNo)))
            frmBraPowTra.DefInstance.lstTyreDiam.Items.Add(arrstrTyre_diam_Tra(nNo))
            frmBraPowTra.DefInstance.lstRadie.Items.Add(Str(arrgTyre_radie_Tra(nNo)))

            frmBraPowTra.DefInstance.lstB100.Items.Add(Str(arrnBrakeP_100_Tra(nNo)))
            nB100 = nB100 + arrnBrakeP_100_Tra(nNo)
            frmBraPowTra.DefInstance.lstB200.Items.Add(Str(arrnBrakeP_200_Tra(nNo)))
            nB200 = nB200 + arrnBrakeP_200_Tra(nNo)
            frmBraPowTra.DefInstance.lstB300.Items.Add(Str(arrnBrakeP_300_Tra(nNo)))
            nB300 = nB300 + arrnBrakeP_300_Tra(nNo)
            frmBraPowTra.DefInstance.lstB450.Items.Add(Str(arrnBrakeP_450_Tra(nNo)))
            nB450 = nB450 + arrnBrakeP_450_Tra(nNo)

            ' Both number columns get the axle number so each side of the summary shows which row
            ' belongs to which axle.
            frmBraPowTra.DefInstance.lstNo.Items.Add(Str(nNo))
            frmBraPowTra.DefInstance.lstNo2.Items.Add(Str(nNo))
        Next nNo
        frmBraPowTra.DefInstance.lblS100.Text = Str(nB100)
        frmBraPowTra.DefInstance.lblS200.Text = Str(nB200)
        frmBraPowTra.DefInstance.lblS300.Text = Str(nB300)
        frmBraPowTra.DefInstance.lblS450.Text = Str(nB450)
    End Sub
    ''' <summary>
    ''' Moves to the next axle number, shows it in lblNo and restarts the brake form's 50 ms
    ''' synchronising timer. An existing lever selection is kept. Otherwise index 0 is explicitly
    ''' left unselected, which expects lstLever to hold at least one item.
    ''' </summary>
    Public Sub subInitiateBrakeTra()
        nIndAxle = nIndAxle + 1
        Cursor.Current = Cursors.Default
        frmBrakeTra.DefInstance.lblNo.Text = CStr(nIndAxle)
        frmBrakeTra.DefInstance.Timer1.Interval = 50
        frmBrakeTra.DefInstance.Timer1.Enabled = True
        If Not (frmBrakeTra.DefInstance.lstLever.SelectedIndex < 0) Then
            Dim nSelect As Short = frmBrakeTra.DefInstance.lstLever.SelectedIndex
            frmBrakeTra.DefInstance.lstLever.SetSelected(nSelect, True)
        Else
            frmBrakeTra.DefInstance.lstLever.SetSelected(0, False)
        End If
    End Sub
    ''' <summary>
    ''' Offers axle counts 1 to 10 as Str text (" 1".." 10"). Index 2, the item " 3", is selected
    ''' only when the list already has a selection.
    ''' </summary>
    Public Sub subInitiateTrailer()
        Dim strAxno As String
        Dim ny As Short
        For ny = 1 To 10
            strAxno = Str(ny)
            frmAxnoTra.DefInstance.lstAxno.Items.Add(strAxno)
        Next ny
        If Not (frmAxnoTra.DefInstance.lstAxno.SelectedIndex < 0) Then
            frmAxnoTra.DefInstance.lstAxno.SetSelected(2, True)
        End If
    End Sub
    ''' <summary>
    ''' Stores the current selections as a new axle while nIndAxle has not passed globnAxnoTra, then
    ''' loads brake data for the next axle. Example with globnAxnoTra = 2: the first continue stores
    ''' slot 1 and nIndAxle becomes 2, so the form shows again. The second stores slot 2 and
    ''' nIndAxle becomes 3, so the summary and weight dialog follow.
    ''' </summary>
    Public Sub subNewSelectionTra()
        frmBrakeTra.DefInstance.Timer1.Enabled = False
        If nIndAxle <= globnAxnoTra Then
            subFillArrayAxle_br_Tra()
            If fnOpenDatabase("Brake", 0, 0, 0) = False Then
                Cursor.Current = Cursors.Default
                End
                Exit Sub
            End If
            TBOpenTrailer_Brake()
            ' The brake table is closed here only when the fetch returns True.
            If fnGetTb_Trailer_Brake_rest(globstrISO939, nHighestNum_Tra) Then
                TBCloseTrailer_Brake()
            End If
            subInitiateBrakeTra()
            If nIndAxle <= globnAxnoTra Then
                Cursor.Current = Cursors.Default
                frmBrakeTra.DefInstance.cmdContinue.Focus()
                frmBrakeTra.DefInstance.Show()
            Else
                ' The summary is rebuilt in order: lists cleared, rows and totals added, captions
                ' set, weight dialog texts set. Retardation waits for the weight.
                subClearlst_BraPowTra()
                subInitBrakePowTra()
                subFillScreenBraPowTra()
                subFill_text_frmWeightTra()
                globChoiceMade = -1
                Cursor.Current = Cursors.Default
                frmBraPowTra.DefInstance.Show()
                frmBraPowTra.DefInstance.cmdExit.Focus()
                ' The weight box is emptied so a weight from an earlier run is not offered again.
                frmWeightTra.DefInstance.tbWeight.Text = ""
                UTIL.subShowDialog(frmWeightTra.DefInstance)
                frmBrakeTra.DefInstance.Timer1.Enabled = False
                frmBrakeTra.DefInstance.Hide()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Maps the brake diameter text to one of three groups (300/310 to 300, 350/355/360 to 350,
    ''' 412/420 to 420). It reads matching trailer_tyre rows ordered by tyre_dim_1 and passes each
    ''' row's diameter, radius and factor on. nFORM is set to 8 whatever is passed, so rows go to
    ''' subAddMulti_Tra. It runs only while a lever row is selected.
    ''' </summary>
    Public Sub subShowTyre(ByVal sBrakeDiam As String, ByVal nFORM As Short)
        Dim sSQL As String
        Dim sTyreDiam As String
        Dim sTyreRadie As String
        Dim sTyreFactor As String
        TBOpen_TyreTra()
        subClearlst_BrakeTra()
        nFORM = 8
        If Not (frmBrakeTra.DefInstance.lstLever.SelectedIndex < 0) Then
            Select Case Trim(sBrakeDiam)
                Case "300", "310"
                    sBrakeDiam = "300"
                Case "350", "355", "360"
                    sBrakeDiam = "350"
                Case "412", "420"
                    sBrakeDiam = "420"
                ' An unlisted diameter shows an error and returns with the tyre lists already
                ' cleared, so no radius can be picked for that brake.
                Case Else
                    Msg = globarrstrInfoTexts(176) & Space(1) & globarrstrInfoTexts(178)
                    MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Cursor.Current = Cursors.Default
                    TBClose_TyreTra()
                    Exit Sub
            End Select
            sSQL = "SELECT * FROM trailer_tyre WHERE trailer_tyre.brake_diam = "
            ' Example: " 355 " is trimmed, mapped to "350" and yields "... brake_diam = 350 ORDER
            ' BY trailer_tyre.tyre_dim_1;".
            sSQL = sSQL & CStr(CShort(Trim(sBrakeDiam))) & " ORDER BY trailer_tyre.tyre_dim_1;"
            ssTrailerTyre = db_Brake.OpenRecordset(sSQL, DAO.RecordsetTypeEnum.dbOpenSnapshot)
            With ssTrailerTyre
                ' BOF and EOF together mean no rows; after the message the application ends
                ' through End.
                If .BOF And .EOF Then
                    Msg = globarrstrInfoTexts(175)
                    MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Cursor.Current = Cursors.Default
                    TBClose_TyreTra()
                    End
                    Exit Sub
                Else
                    .MoveFirst()
                    Do While Not .EOF
                        sTyreDiam = .Fields("tyre_diam").Value
                        sTyreRadie = .Fields("tyre_radie").Value
                        sTyreFactor = .Fields("tyre_factor").Value
                        Select Case nFORM
                            Case 1
                                subAddMultiTyre(sTyreDiam, sTyreRadie, sTyreFactor)
                            Case 7
                                subAddMulti_Tab(sTyreDiam, sTyreRadie, sTyreFactor)
                            Case 8
                                subAddMulti_Tra(sTyreDiam, sTyreRadie, sTyreFactor)
                            Case Else
                                Msg = globarrstrInfoTexts(174) & " Errno " & Err.Number & nFORM
                                MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                TBClose_TyreTra()
                                Exit Sub
                        End Select
                        .MoveNext()
                    Loop
                    TBClose_TyreTra()
                End If
            End With
        Else
            TBClose_TyreTra()
        End If
    End Sub
    ''' <summary>
    ''' Polled by the brake form's timer. lstLever is the master for selection and scroll of lstCyl,
    ''' lstAxle and lstType, and lstRadie is the master for lstDiam. Only lstCyl is compared with
    ''' lstLever, so lstAxle and lstType are updated only when lstCyl differs.
    ''' </summary>
    Public Sub subTimer1Event_Tra()
        Dim nNo1 As Short
        Dim nNo2 As Short
        Dim nTop1 As Short
        Dim nTop2 As Short
        nNo1 = frmBrakeTra.DefInstance.lstLever.SelectedIndex
        nNo2 = frmBrakeTra.DefInstance.lstCyl.SelectedIndex
        If nNo2 <> nNo1 Then
            frmBrakeTra.DefInstance.lstCyl.SelectedIndex = nNo1
            frmBrakeTra.DefInstance.lstAxle.SelectedIndex = nNo1
            frmBrakeTra.DefInstance.lstType.SelectedIndex = nNo1
        End If
        nTop1 = frmBrakeTra.DefInstance.lstLever.TopIndex
        nTop2 = frmBrakeTra.DefInstance.lstCyl.TopIndex
        If nTop1 <> nTop2 Then
            frmBrakeTra.DefInstance.lstCyl.TopIndex = nTop1
            frmBrakeTra.DefInstance.lstAxle.TopIndex = nTop1
            frmBrakeTra.DefInstance.lstType.TopIndex = nTop1
        End If
        Dim nNo3 As Short
        Dim nNo4 As Short
        Dim nTop3 As Short
        Dim nTop4 As Short
        nNo3 = frmBrakeTra.DefInstance.lstRadie.SelectedIndex
        nNo4 = frmBrakeTra.DefInstance.lstDiam.SelectedIndex
        If nNo4 <> nNo3 Then frmBrakeTra.DefInstance.lstDiam.SelectedIndex = nNo3
        nTop3 = frmBrakeTra.DefInstance.lstRadie.TopIndex
        nTop4 = frmBrakeTra.DefInstance.lstDiam.TopIndex
        If nTop4 <> nTop3 Then frmBrakeTra.DefInstance.lstDiam.TopIndex = nTop3
    End Sub
    ''' <summary>
    ''' Keeps only the tyre pair aligned: lstDiam follows lstRadie's selection and scroll position.
    ''' </summary>
    Public Sub subTimer2Event_Tra()
        Dim nNo1 As Short
        Dim nNo2 As Short
        Dim nTop1 As Short
        Dim nTop2 As Short
        nNo1 = frmBrakeTra.DefInstance.lstRadie.SelectedIndex
        nNo2 = frmBrakeTra.DefInstance.lstDiam.SelectedIndex
        If nNo2 <> nNo1 Then frmBrakeTra.DefInstance.lstDiam.SelectedIndex = nNo1
        nTop1 = frmBrakeTra.DefInstance.lstRadie.TopIndex
        nTop2 = frmBrakeTra.DefInstance.lstDiam.TopIndex
        If nTop2 <> nTop1 Then frmBrakeTra.DefInstance.lstDiam.TopIndex = nTop1
    End Sub
    ''' <summary>
    ''' Polled by the summary timer. lstRadie drives the selection and scroll of the axle detail
    ''' lists, compared through lstNo. lstB450 drives the lstNo2 and brake power lists, so either
    ''' block can be scrolled or clicked as one table.
    ''' </summary>
    Public Sub subTimerEvent_PowTra()
        Dim nNo1 As Short
        Dim nNo2 As Short
        Dim nTop1 As Short
        Dim nTop2 As Short
        nNo1 = frmBraPowTra.DefInstance.lstRadie.SelectedIndex
        nNo2 = frmBraPowTra.DefInstance.lstNo.SelectedIndex
        If nNo2 <> nNo1 Then
            frmBraPowTra.DefInstance.lstNo.SelectedIndex = nNo1
            frmBraPowTra.DefInstance.lstType.SelectedIndex = nNo1
            frmBraPowTra.DefInstance.lstBrDiam.SelectedIndex = nNo1
            frmBraPowTra.DefInstance.lstCyl.SelectedIndex = nNo1
            frmBraPowTra.DefInstance.lstLever.SelectedIndex = nNo1
            frmBraPowTra.DefInstance.lstTyreDiam.SelectedIndex = nNo1
        End If
        nTop1 = frmBraPowTra.DefInstance.lstRadie.TopIndex
        nTop2 = frmBraPowTra.DefInstance.lstNo.TopIndex
        If nTop1 <> nTop2 Then
            frmBraPowTra.DefInstance.lstNo.TopIndex = nTop1
            frmBraPowTra.DefInstance.lstType.TopIndex = nTop1
            frmBraPowTra.DefInstance.lstBrDiam.TopIndex = nTop1
            frmBraPowTra.DefInstance.lstCyl.TopIndex = nTop1
            frmBraPowTra.DefInstance.lstLever.TopIndex = nTop1
            frmBraPowTra.DefInstance.lstTyreDiam.TopIndex = nTop1
        End If
        nNo1 = frmBraPowTra.DefInstance.lstB450.SelectedIndex
        nNo2 = frmBraPowTra.DefInstance.lstNo2.SelectedIndex
        If nNo2 <> nNo1 Then
            frmBraPowTra.DefInstance.lstNo2.SelectedIndex = nNo1
            frmBraPowTra.DefInstance.lstB100.SelectedIndex = nNo1
            frmBraPowTra.DefInstance.lstB200.SelectedIndex = nNo1
            frmBraPowTra.DefInstance.lstB300.SelectedIndex = nNo1
        End If
        nTop1 = frmBraPowTra.DefInstance.lstB450.TopIndex
        nTop2 = frmBraPowTra.DefInstance.lstNo2.TopIndex
        If nTop1 <> nTop2 Then
            frmBraPowTra.DefInstance.lstNo2.TopIndex = nTop1
            frmBraPowTra.DefInstance.lstB100.TopIndex = nTop1
            frmBraPowTra.DefInstance.lstB200.TopIndex = nTop1
            frmBraPowTra.DefInstance.lstB300.TopIndex = nTop1
        End If
    End Sub
    ''' <summary>
    ''' Entry point of the trailer workflow. It sets append mode (nFunction = 0) for the brake
    ''' form's continue button. It clears and refills the axle-count list, since subInitiateTrailer
    ''' only appends, then shows that form in place of the start form.
    ''' </summary>
    Public Sub subTrailerClick()
        nEvent = 3
        nFunction = 0
        globnPrePressIndexTra = 0
        Cursor.Current = Cursors.WaitCursor
        With frmAxnoTra.DefInstance
            .lstAxno.Items.Clear()
            subInitiateTrailer()
            Cursor.Current = Cursors.Default
            subfillTextAxnoTra()
            .Show()
        End With
        frmBromSta.DefInstance.Hide()
    End Sub
    ''' <summary>
    ''' Overwrite path (nFunction = 1): the axle number shown in lblNo picks the slot, e.g. "2"
    ''' replaces axle 2. The summary is then rebuilt and retardation recomputed with the weight
    ''' already in globnWeightTra, without asking for it again.
    ''' </summary>
    Public Sub subChangeSelectionTra()
        Dim nNo As Short
        nNo = Val(frmBrakeTra.DefInstance.lblNo.Text)
        subFillArrAxle_Tra_Chang(nNo)
        If fnOpenDatabase("Brake", 0, 0, 0) = False Then
            Cursor.Current = Cursors.Default
            End
            Exit Sub
        End If
        TBOpenTrailer_Brake()
        If fnGetTb_Trailer_Brake_rest(globstrISO939, nNo) Then
            TBCloseTrailer_Brake()
        End If
        ' subInitiateBrakeTra also advances nIndAxle and restarts the brake form timer; the timer
        ' is stopped again before the form is hidden.
        subInitiateBrakeTra()
        subClearlst_BraPowTra()
        subInitBrakePowTra()
        subCalc_Ret_Tra()
        subFillScreenBraPowTra()
        globChoiceMade = -1
        Cursor.Current = Cursors.Default
        frmBraPowTra.DefInstance.Show()
        frmBrakeTra.DefInstance.Timer1.Enabled = False
        frmBrakeTra.DefInstance.Hide()
    End Sub
End Module
