Option Strict Off
Option Explicit On

Module EVALUATE
	
    ''' <summary>
    ''' Compares a vehicle value gSumRet with the trailer value in lstTrail on the row for the
    ''' adjusted pressure (100 -&gt; row 0, 200 -&gt; 1, 300 -&gt; 2, 450 -&gt; 3). It returns True
    ''' when the difference is within the inclusive tolerance of that pressure: ±2 for 100 and 200,
    ''' ±3 for 300, ±4 for 450. Otherwise it overwrites Msg_Eval, so only the last failure message
    ''' survives, resets the list colors and returns False. Example: gSumRet 5.10 against a trailer
    ''' row of "3.00" at 200 gives 2.10, which is above 2, so the result is False.
    ''' </summary>
    Public Function fnCheck_VehSum_TraSum(ByVal nPress_kPa As Short, ByVal gSumRet As Single, ByVal nPrePress As Short) As Boolean
        Dim gDiff As Single
        Dim NewLine As Object = Chr(10)
        fnCheck_VehSum_TraSum = True
        Select Case nPress_kPa
            Case 100
                ' The trailer row holds text written with the "Fixed" format, so it is parsed back
                ' with CSng. lstTrail must already hold at least the row being read, or indexing
                ' throws.
                gDiff = gSumRet - CSng(frmEvaluate.DefInstance.lstTrail.Items(0).ToString)
                ' Both limits are included, so a difference of exactly -2 or 2 still passes.
                If (gDiff >= -2 And gDiff <= 2) Then
                    ' A passing comparison clears the helper text that subCheck_Diff_PrePress
                    ' later appends to Msg_Eval.
                    Msg_Eval_Help = ""
                Else
                    Msg_Eval = globarrstrInfoTexts(256) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(42) & ")."
                    ' On failure every vehicle column and the trailer list go back to the system
                    ' default text color, which removes any earlier highlight.
                    Call subRemove_lstColor()
                    fnCheck_VehSum_TraSum = False ' NOT GOOD

                End If

            Case 200
                gDiff = gSumRet - CSng(frmEvaluate.DefInstance.lstTrail.Items(1).ToString)
                If (gDiff >= -2 And gDiff <= 2) Then
                    Msg_Eval_Help = ""
                Else
                    Msg_Eval = globarrstrInfoTexts(256) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(43) & ")."
                    Call subRemove_lstColor()
                    fnCheck_VehSum_TraSum = False ' NOT GOOD

                End If

            Case 300
                gDiff = gSumRet - CSng(frmEvaluate.DefInstance.lstTrail.Items(2).ToString)
                ' The tolerance widens as the adjusted pressure rises, from 2 to 3 here and to 4
                ' at 450.
                If (gDiff >= -3 And gDiff <= 3) Then
                    Msg_Eval_Help = ""
                Else
                    Msg_Eval = globarrstrInfoTexts(256) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(44) & ")."
                    Call subRemove_lstColor()
                    fnCheck_VehSum_TraSum = False ' NOT GOOD

                End If

            Case 450
                gDiff = gSumRet - CSng(frmEvaluate.DefInstance.lstTrail.Items(3).ToString)
                If (gDiff >= -4 And gDiff <= 4) Then
                    Msg_Eval_Help = ""
                Else
                    fnCheck_VehSum_TraSum = False ' NOT GOOD
                    Msg_Eval = globarrstrInfoTexts(256) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(45) & ")."
                    Call subRemove_lstColor()
                End If

            Case Else
                ' Any pressure other than the four known ones shows an error and then ends the
                ' whole application through End, so callers must pass only 100, 200, 300 or 450.
                MessageBox.Show(globarrstrInfoTexts(191), " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                System.Windows.Forms.Cursor.Current = Cursors.Default
                End
        End Select
    End Function
    ''' <summary>
    ''' Empties all eight vehicle columns, the adjusted-pressure list and the trailer list.
    ''' lstAdjPress stays empty until subFill_Text_Eval adds its items again, so subCheck_Truck
    ''' calls that routine before it sets SelectedIndex.
    ''' </summary>
    Public Sub subClear_lst_Evaluate()
        frmEvaluate.DefInstance.lst0.Items.Clear()
        frmEvaluate.DefInstance.lst5.Items.Clear()
        frmEvaluate.DefInstance.lst10.Items.Clear()
        frmEvaluate.DefInstance.lst20.Items.Clear()
        frmEvaluate.DefInstance.lst30.Items.Clear()
        frmEvaluate.DefInstance.lst40.Items.Clear()
        frmEvaluate.DefInstance.lst50.Items.Clear()
        frmEvaluate.DefInstance.lst60.Items.Clear()

        frmEvaluate.DefInstance.lstAdjPress.Items.Clear()
        frmEvaluate.DefInstance.lstTrail.Items.Clear()

    End Sub
    ''' <summary>
    ''' Resets rows 0 to 3 of every flag array to 0. The check routines only set flags to -1 and
    ''' never clear them, so without this reset a failure from an earlier run would still block that
    ''' row.
    ''' </summary>
    Public Sub subClearListBox()
        Dim i As Short

        For i = 0 To 3
            lst0Selected(i) = 0
            lst5Selected(i) = 0
            lst10Selected(i) = 0
            lst20Selected(i) = 0
            lst30Selected(i) = 0
            lst40Selected(i) = 0
            lst50Selected(i) = 0
            lst60Selected(i) = 0
            lstTrailSelected(i) = 0
        Next i
    End Sub
    ''' <summary>
    ''' Reacts to the continue command on the law form. It needs a selected law line, takes the law
    ''' number from the first character of that line's text and then starts the full evaluation.
    ''' </summary>
    Public Sub subCont_Click_frmLawDem()
        Dim nLaw As Short
        Dim nIndex As Short
        Dim sString As String

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' With no selection it shows a hint, moves focus back to the list and returns without
        ' evaluating.
        If frmLawDemands.DefInstance.lstLawDem.SelectedIndex < 0 Then
            MessageBox.Show(globarrstrInfoTexts(142), " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            frmLawDemands.DefInstance.lstLawDem.Focus()
            System.Windows.Forms.Cursor.Current = Cursors.Default
        Else
            nIndex = frmLawDemands.DefInstance.lstLawDem.SelectedIndex
            sString = Trim(frmLawDemands.DefInstance.lstLawDem.Text)
            ' Left returns a string, and Option Strict Off lets it convert implicitly to Short. A
            ' first character that is not a digit makes this conversion throw. globnLaw is later
            ' tested only for the values 1, 2 and 3.
            nLaw = Left(sString, 1)
            globnLaw = nLaw
            ' The law list is emptied here; subFill_Text_Law refills it the next time the law form
            ' is prepared.
            frmLawDemands.DefInstance.lstLawDem.Items.Clear()
            ' subCheck_Truck clears, fills and checks every list and then shows the evaluation
            ' form.
            subCheck_Truck()
        End If
    End Sub
    ''' <summary>
    ''' Leaves the evaluation form. For nDirection 6 or 7 it returns to one of two power forms;
    ''' otherwise it saves the chosen adjusted pressure and the current message and returns to
    ''' frmBromSta.
    ''' </summary>
    Public Sub subExit_Click_Evaluate()
        Dim nIndex As Short

        System.Windows.Forms.Cursor.Current = Cursors.Default
        If nDirection = 6 Then
            frmBrakePow.DefInstance.Show()
        ElseIf nDirection = 7 Then
            frmBraPowTra.DefInstance.Show()
        Else
            nIndex = frmEvaluate.DefInstance.lstAdjPress.SelectedIndex
            ' This reads the item at SelectedIndex, so an adjusted pressure must be selected here;
            ' subCheck_Truck selects row 1. Val skips the leading space that Str put in front of
            ' the number.
            globn_Select_AdjPress = Val(frmEvaluate.DefInstance.lstAdjPress.Items.Item(nIndex).ToString)
            ' The message text is kept in Msg_Save_Eval so that it is still available after this
            ' form is hidden.
            Msg_Save_Eval = frmEvaluate.DefInstance.lblMessage1.Text

            frmBromSta.DefInstance.Show()
            frmBromSta.DefInstance.cmdEvaluate.Focus()


        End If
        frmEvaluate.DefInstance.Hide()
    End Sub
    ''' <summary>
    ''' Leaves the law form and returns to frmBromSta with focus on its evaluate command.
    ''' </summary>
    Public Sub subExit_Click_LawDemands()
        System.Windows.Forms.Cursor.Current = Cursors.Default
        frmBromSta.DefInstance.Show()
        frmBromSta.DefInstance.cmdEvaluate.Focus()
        frmLawDemands.DefInstance.Hide()
    End Sub
    ''' <summary>
    ''' Sets the captions of the evaluation form from the text table and fills lstAdjPress with 100,
    ''' 200 and 300.
    ''' </summary>
    Public Sub subFill_Text_Eval()
        frmEvaluate.DefInstance.cmdGraf.Text = globarrstrInfoTexts(62)
        frmEvaluate.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)
        frmEvaluate.DefInstance.lblInfo.Text = globarrstrInfoTexts(151)
        frmEvaluate.DefInstance.lblHeader.Text = globarrstrInfoTexts(60)

        frmEvaluate.DefInstance.lblVehicle.Text = globarrstrInfoTexts(2)
        frmEvaluate.DefInstance.lblTrailer.Text = globarrstrInfoTexts(3)
        frmEvaluate.DefInstance.lblpress.Text = globarrstrInfoTexts(59)
        frmEvaluate.DefInstance.lblPrePress.Text = globarrstrInfoTexts(58)
        frmEvaluate.DefInstance.lblPrePressTra.Text = globarrstrInfoTexts(58)
        frmEvaluate.DefInstance.lblAdjustPress.Text = globarrstrInfoTexts(63)
        frmEvaluate.DefInstance.frRetardation.Text = globarrstrInfoTexts(38)

        ' The pre-pressure column headers are fixed kPa labels; the leading space in " 0" and " 5"
        ' keeps them the same width as the two-digit ones.
        frmEvaluate.DefInstance.lblpr0.Text = " 0"
        frmEvaluate.DefInstance.lblpr5.Text = " 5"
        frmEvaluate.DefInstance.lblpr10.Text = "10"
        frmEvaluate.DefInstance.lblpr20.Text = "20"
        frmEvaluate.DefInstance.lblpr30.Text = "30"
        frmEvaluate.DefInstance.lblpr40.Text = "40"
        frmEvaluate.DefInstance.lblpr50.Text = "50"
        frmEvaluate.DefInstance.lblpr60.Text = "60"

        ' lblAdjustPress was already given text 63 above; this later assignment is the one that
        ' stays.
        frmEvaluate.DefInstance.lblAdjustPress.Text = globarrstrInfoTexts(70)

        frmEvaluate.DefInstance.cmdChange.Text = globarrstrInfoTexts(91)
        frmEvaluate.DefInstance.cmdFetch.Text = globarrstrInfoTexts(109)

        Dim i As Short
        ' Str puts a leading space in front of a positive number, so the items read " 100", " 200"
        ' and " 300". That is why the readers use Trim or Val on them. Row index 1 therefore means
        ' 200 kPa, and 450 is not offered in this list.
        For i = 1 To 3
            Dim gAP As Short
            If i = 1 Then
                gAP = 100
                frmEvaluate.DefInstance.lstAdjPress.Items.Add((Str(gAP)))
            ElseIf i = 2 Then
                gAP = 200
                frmEvaluate.DefInstance.lstAdjPress.Items.Add((Str(gAP)))
            ElseIf i = 3 Then
                gAP = 300
                frmEvaluate.DefInstance.lstAdjPress.Items.Add((Str(gAP)))
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Sets the law form captions and fills lstLawDem with three texts in a fixed order;
    ''' subCont_Click_frmLawDemands later takes the law number from the first character of the
    ''' chosen line.
    ''' </summary>
    Public Sub subFill_Text_Law()
        frmLawDemands.DefInstance.cmdContinue.Text = globarrstrInfoTexts(17)
        frmLawDemands.DefInstance.cmdExit.Text = globarrstrInfoTexts(215)
        frmLawDemands.DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
        frmLawDemands.DefInstance.lblHeader.Text = globarrstrInfoTexts(246)
        frmLawDemands.DefInstance.fraLawDemands.Text = globarrstrInfoTexts(142)
        frmLawDemands.DefInstance.lstLawDem.Items.Clear()
        Dim i As Short
        For i = 0 To 2
            If i = 0 Then
                frmLawDemands.DefInstance.lstLawDem.Items.Add((globarrstrInfoTexts(74)))
            ElseIf i = 1 Then
                frmLawDemands.DefInstance.lstLawDem.Items.Add((globarrstrInfoTexts(71)))
            ElseIf i = 2 Then
                frmLawDemands.DefInstance.lstLawDem.Items.Add((globarrstrInfoTexts(72)))
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Refills lstTrail for one pre-pressure. For 0 it lists the four stored trailer totals; for 5
    ''' to 60 it lists rows 1 to 4 of the matching arrgRet_ arrays, in the order 100, 200, 300, 450.
    ''' Any other value leaves lstTrail empty after the Clear.
    ''' </summary>
    Public Sub subFillListTra(ByVal nPrePress As Short)

        frmEvaluate.DefInstance.lstTrail.Items.Clear()

        Dim i As Short
        Select Case nPrePress
            Case 0
                frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgSumRet_100_Tra, "Fixed")))
                frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgSumRet_200_Tra, "Fixed")))
                frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgSumRet_300_Tra, "Fixed")))
                frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgSumRet_450_Tra, "Fixed")))

            Case 5
                For i = 1 To 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_5(i), "Fixed")))
                Next i
            Case 10
                For i = 1 To 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_10(i), "Fixed")))
                Next i
            Case 20
                For i = 1 To 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_20(i), "Fixed")))
                Next i
            Case 30
                For i = 1 To 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_30(i), "Fixed")))
                Next i
            Case 40
                For i = 1 To 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_40(i), "Fixed")))
                Next i
            Case 50
                For i = 1 To 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_50(i), "Fixed")))
                Next i
            Case 60
                For i = 1 To 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_60(i), "Fixed")))
                Next i
        End Select
    End Sub
    ''' <summary>
    ''' Refills lstTrail with the trailer results for one pre-pressure, which later row comparisons
    ''' read. For 0 it lists the four trailer totals; for 5 to 60 it lists rows 1 to 4 of the
    ''' matching arrgRet_*_Tra array. Any other value leaves the list empty.
    ''' </summary>
    Public Sub subFillNewTra(ByVal globnPrePressTra As Short)

        frmEvaluate.DefInstance.lstTrail.Items.Clear()

        Select Case globnPrePressTra
            Case 0
                frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgSumRet_100_Tra, "Fixed")))
                frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgSumRet_200_Tra, "Fixed")))
                frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgSumRet_300_Tra, "Fixed")))
                frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgSumRet_450_Tra, "Fixed")))

            Case 5
                ' The shared write counter for this column doubles as the loop index and is left
                ' at 5 after the loop. Any later subMoveToArrayTra call for this column would
                ' write at index 5 until subEvaluate_Fill_lst_Tra sets the counter back to 1.
                nHighestNum_Ret_5_Tra = 1
                nHighestNum_Ret_5_Tra = 1
                Do While nHighestNum_Ret_5_Tra <= 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_5_Tra(nHighestNum_Ret_5_Tra), "Fixed")))
                    nHighestNum_Ret_5_Tra = nHighestNum_Ret_5_Tra + 1
                Loop

            Case 10
                nHighestNum_Ret_10_Tra = 1
                nHighestNum_Ret_10_Tra = 1
                Do While nHighestNum_Ret_10_Tra <= 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_10_Tra(nHighestNum_Ret_10_Tra), "Fixed")))
                    nHighestNum_Ret_10_Tra = nHighestNum_Ret_10_Tra + 1
                Loop

            Case 20
                nHighestNum_Ret_20_Tra = 1
                nHighestNum_Ret_20_Tra = 1
                Do While nHighestNum_Ret_20_Tra <= 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_20_Tra(nHighestNum_Ret_20_Tra), "Fixed")))
                    nHighestNum_Ret_20_Tra = nHighestNum_Ret_20_Tra + 1
                Loop

            Case 30
                nHighestNum_Ret_30_Tra = 1
                nHighestNum_Ret_30_Tra = 1
                Do While nHighestNum_Ret_30_Tra <= 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_30_Tra(nHighestNum_Ret_30_Tra), "Fixed")))
                    nHighestNum_Ret_30_Tra = nHighestNum_Ret_30_Tra + 1
                Loop

            Case 40
                nHighestNum_Ret_40_Tra = 1
                nHighestNum_Ret_40_Tra = 1
                Do While nHighestNum_Ret_40_Tra <= 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_40_Tra(nHighestNum_Ret_40_Tra), "Fixed")))
                    nHighestNum_Ret_40_Tra = nHighestNum_Ret_40_Tra + 1
                Loop

            Case 50
                nHighestNum_Ret_50_Tra = 1
                nHighestNum_Ret_50_Tra = 1
                Do While nHighestNum_Ret_50_Tra <= 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_50_Tra(nHighestNum_Ret_50_Tra), "Fixed")))
                    nHighestNum_Ret_50_Tra = nHighestNum_Ret_50_Tra + 1
                Loop

            Case 60
                nHighestNum_Ret_60_Tra = 1
                nHighestNum_Ret_60_Tra = 1
                Do While nHighestNum_Ret_60_Tra <= 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgRet_60_Tra(nHighestNum_Ret_60_Tra), "Fixed")))
                    nHighestNum_Ret_60_Tra = nHighestNum_Ret_60_Tra + 1
                Loop

        End Select
    End Sub
    ''' <summary>
    ''' Shows the pre-pressure chosen by subSeek_PrePress_kPa. It records the adjusted pressure,
    ''' builds Msg_Eval naming the pre-pressure in kPa (for example "… 40 kPa (…)" when nPrePress is
    ''' 40), and colors that column and its header. It then marks the power header that matches the
    ''' text currently shown in lstAdjPress.
    ''' </summary>
    Public Sub subFixDialog(ByVal nPrePress As Short, ByVal nAdjPress As Short)

        globn_Select_AdjPress = nAdjPress

        ' An adjusted pressure outside 100, 200, 300 and 450 leaves Msg_Eval as it was.
        Select Case nAdjPress
            Case 100
                Msg_Eval = globarrstrInfoTexts(149) & " " & CStr(nPrePress) & " kPa (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(42) & ")."
            Case 200
                Msg_Eval = globarrstrInfoTexts(149) & " " & CStr(nPrePress) & " kPa (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(43) & ")."
            Case 300
                Msg_Eval = globarrstrInfoTexts(149) & " " & CStr(nPrePress) & " kPa (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(44) & ")."
            Case 450
                Msg_Eval = globarrstrInfoTexts(149) & " " & CStr(nPrePress) & " kPa (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(45) & ")."

        End Select

        frmEvaluate.DefInstance.lblpr0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        frmEvaluate.DefInstance.lblTraPress.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        frmEvaluate.DefInstance.lblTraPress.ForeColor = System.Drawing.ColorTranslator.FromOle((&HFF0000))

        ' Clears the colors of all eight columns and headers first, so only the column chosen
        ' below stays marked.
        subRemove_Color()

        Select Case nPrePress
            ' For pre-pressure 0 the message switches to text 257, and the trailer list and its
            ' pressure label are also marked, because at 0 kPa the trailer list holds the totals.
            Case 0
                frmEvaluate.DefInstance.lst0.ForeColor = System.Drawing.ColorTranslator.FromOle(32768)
                frmEvaluate.DefInstance.lblpr0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
                Select Case nAdjPress
                    Case 100
                        Msg_Eval = globarrstrInfoTexts(257) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(42) & ")."
                    Case 200
                        Msg_Eval = globarrstrInfoTexts(257) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(43) & ")."
                    Case 300
                        Msg_Eval = globarrstrInfoTexts(257) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(44) & ")."
                    Case 450
                        Msg_Eval = globarrstrInfoTexts(257) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(45) & ")."
                End Select
                frmEvaluate.DefInstance.lblPow100.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
                frmEvaluate.DefInstance.lblPow200.ForeColor = System.Drawing.ColorTranslator.FromOle((&HFF0000))
                frmEvaluate.DefInstance.lblPow300.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
                frmEvaluate.DefInstance.lblTraPress.ForeColor = System.Drawing.ColorTranslator.FromOle((&HFF0000))
                frmEvaluate.DefInstance.lstTrail.ForeColor = System.Drawing.ColorTranslator.FromOle(32768)

            Case 5
                frmEvaluate.DefInstance.lst5.ForeColor = System.Drawing.ColorTranslator.FromOle(32768)
                frmEvaluate.DefInstance.lblpr5.ForeColor = System.Drawing.ColorTranslator.FromOle((&HFF0000))

            Case 10
                frmEvaluate.DefInstance.lst10.ForeColor = System.Drawing.ColorTranslator.FromOle(32768)
                frmEvaluate.DefInstance.lblpr10.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

            Case 20
                frmEvaluate.DefInstance.lst20.ForeColor = System.Drawing.ColorTranslator.FromOle(32768)
                frmEvaluate.DefInstance.lblpr20.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

            Case 30
                frmEvaluate.DefInstance.lst30.ForeColor = System.Drawing.ColorTranslator.FromOle(32768)
                frmEvaluate.DefInstance.lblpr30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

            Case 40
                frmEvaluate.DefInstance.lst40.ForeColor = System.Drawing.ColorTranslator.FromOle(32768)
                frmEvaluate.DefInstance.lblpr40.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

            Case 50
                frmEvaluate.DefInstance.lst50.ForeColor = System.Drawing.ColorTranslator.FromOle(32768)
                frmEvaluate.DefInstance.lblpr50.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

            Case 60
                frmEvaluate.DefInstance.lst60.ForeColor = System.Drawing.ColorTranslator.FromOle(32768)
                frmEvaluate.DefInstance.lblpr60.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

        End Select

        ' All three power headers are first set to the default color, so that only the one picked
        ' below is marked.
        frmEvaluate.DefInstance.lblPow100.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        frmEvaluate.DefInstance.lblPow200.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        frmEvaluate.DefInstance.lblPow300.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)

        ' The header to mark comes from the text shown in lstAdjPress, not from nAdjPress. CShort
        ' throws if that text is empty or not a number, and 450 marks none of the three headers.
        Select Case CShort(Trim(frmEvaluate.DefInstance.lstAdjPress.Text))
            Case 100
                frmEvaluate.DefInstance.lblPow100.ForeColor = System.Drawing.ColorTranslator.FromOle((&HFF0000))
            Case 200
                frmEvaluate.DefInstance.lblPow200.ForeColor = System.Drawing.ColorTranslator.FromOle((&HFF0000))
            Case 300
                frmEvaluate.DefInstance.lblPow300.ForeColor = System.Drawing.ColorTranslator.FromOle((&HFF0000))
        End Select
    End Sub
    ''' <summary>
    ''' Computes the trailer's retardation at pre-pressures 5 to 60 kPa for each of the four
    ''' adjusted pressures and stores them in the arrgRet_*_Tra arrays. Each pass also appends the
    ''' stored total to lstTrail, so lstTrail gets four rows in the order 100, 200, 300, 450.
    ''' lstTrail is not cleared here, so callers empty it first, as subCheck_Truck does through
    ''' subClear_lst_Evaluate.
    ''' </summary>
    Public Sub subEvaluate_Fill_lst_Tra()
        '   RETARDATION VLAUES FROM 5, 10, 20, 30, 40, 50, 60 kPa PRESSURE
        ReDim Preserve arrgRet_5_Tra(5), arrgRet_10_Tra(5), arrgRet_20_Tra(5), arrgRet_30_Tra(5), arrgRet_40_Tra(5), arrgRet_50_Tra(5), arrgRet_60_Tra(5)

        Dim nPressA As Short
        Dim nIndex As Short
        Dim nAdjPress As Short

        Dim gPower100 As Single
        Dim gPower150 As Single
        Dim gArrayRetard As Single
        Dim gRetardVal As Single
        Dim gEffPower As Single
        Dim gSumRet As Single
        Dim nTruck As Short = 2 ' Trailer

        ' Every write counter starts at 1, so each trailer array receives its four results at
        ' indices 1 to 4, in adjusted-pressure order. This matches the one-based reads in
        ' subCheck_listval_Tra.
        nHighestNum_Ret_5_Tra = 1
        nHighestNum_Ret_10_Tra = 1
        nHighestNum_Ret_20_Tra = 1
        nHighestNum_Ret_30_Tra = 1
        nHighestNum_Ret_40_Tra = 1
        nHighestNum_Ret_50_Tra = 1
        nHighestNum_Ret_60_Tra = 1
        ' The label shows 0 as the trailer pre-pressure; subCheck_Truck later reads it back with
        ' Val.
        frmEvaluate.DefInstance.lblTraPress.Text = 0
        ' The four passes use effective powers 0.6, 1.6, 2.6 and 4.1 for 100, 200, 300 and 450
        ' kPa.
        For nPressA = 1 To 4
            Select Case nPressA
                Case 1
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgSumRet_100_Tra, "Fixed")))
                    nAdjPress = 100
                    gPower100 = 0.6

                    ' nIndex 1 gives 0 from fnCountRet and is not stored by subMoveToArrayTra.
                    ' Indices 2 to 8 stand for 5 to 60 kPa. Example: with power 0.6, index 5 (30
                    ' kPa) and a total of 4.00, fnPrePress returns (60 + 30) / 60 = 1.50, and the
                    ' stored value is 6.00.
                    For nIndex = 1 To 8
                        Dim nPrePress As Short
                        nPrePress = nIndex
                        ' nTruck 2 makes fnPrePress add the pre-pressure, so for the trailer the
                        ' ratio is above 1.
                        gSumRet = fnCountRet((nPrePress), (gPower100), (arrgSumRet_100_Tra), (nTruck))
                        subMoveToArrayTra(nPrePress, gSumRet)
                    Next nIndex
                Case 2
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgSumRet_200_Tra, "Fixed")))
                    nAdjPress = 200
                    gPower150 = 1.6
                    For nIndex = 1 To 8
                        Dim nPrePress As Short
                        nPrePress = nIndex
                        gSumRet = fnCountRet((nPrePress), (gPower150), (arrgSumRet_200_Tra), (nTruck))
                        subMoveToArrayTra(nPrePress, gSumRet)
                    Next nIndex
                Case 3
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgSumRet_300_Tra, "Fixed")))
                    nAdjPress = 300
                    gPower100 = 2.6
                    For nIndex = 1 To 8
                        Dim nPrePress As Short
                        nPrePress = nIndex
                        gSumRet = fnCountRet((nPrePress), (gPower100), (arrgSumRet_300_Tra), (nTruck))
                        subMoveToArrayTra(nPrePress, gSumRet)
                    Next nIndex
                Case 4
                    frmEvaluate.DefInstance.lstTrail.Items.Add((Format(arrgSumRet_450_Tra, "Fixed")))
                    nAdjPress = 450
                    gPower100 = 4.1
                    For nIndex = 1 To 8
                        Dim nPrePress As Short
                        nPrePress = nIndex
                        gSumRet = fnCountRet((nPrePress), (gPower100), (arrgSumRet_450_Tra), (nTruck))
                        subMoveToArrayTra(nPrePress, gSumRet)
                    Next nIndex
            End Select
        Next nPressA
    End Sub
    ''' <summary>
    ''' Fills the vehicle columns lst0 to lst60 and the arrays arrgRet_5 to arrgRet_60 with one row
    ''' for each adjusted pressure, in the order 100, 200, 300, 450. Because the lists are appended
    ''' to, row index 0 to 3 stands for that pressure in every column, which the check routines rely
    ''' on.
    ''' </summary>
    Public Sub subEvaluate_Fill_lst_Veh()
        '   RETARDATION VLAUES FROM 5, 10, 20, 30, 40, 50, 60 kPa PRESSURE
        ReDim Preserve arrgRet_5(5), arrgRet_10(5), arrgRet_20(5), arrgRet_30(5), arrgRet_40(5), arrgRet_50(5), arrgRet_60(5)

        Dim nPressA As Short
        Dim nIndex As Short
        Dim nAdjPress As Short
        Dim gPower100 As Single
        Dim gPower150 As Single
        Dim gArrayRetard As Single
        Dim gRetardVal As Single
        Dim gEffPower As Single
        Dim gSumRet As Single
        Dim nTruck As Short = 1 ' Vehicle

        ' The vehicle write counters restart at 1, so the arrays hold their four results at
        ' indices 1 to 4.
        nHighestNum_Ret_5 = 1
        nHighestNum_Ret_10 = 1
        nHighestNum_Ret_20 = 1
        nHighestNum_Ret_30 = 1
        nHighestNum_Ret_40 = 1
        nHighestNum_Ret_50 = 1
        nHighestNum_Ret_60 = 1

        For nPressA = 1 To 4
            Select Case nPressA
                Case 1
                    ' For each adjusted pressure, gPower100 holds the stored vehicle total and
                    ' gPower150 the effective power. They are passed to fnCountRet in that swapped
                    ' order, as the ratio factor and the value.
                    frmEvaluate.DefInstance.lblPow100.Text = globarrstrInfoTexts(42) 'KNI
                    nAdjPress = 100
                    gPower100 = arrgSumRet_100
                    gPower150 = 0.6

                    For nIndex = 1 To 8
                        Dim nPrePress As Short
                        nPrePress = nIndex

                        ' The 0 kPa column takes the stored total unchanged. Every other column
                        ' gets the total times the fnPrePress ratio. Example: at 200 kPa with
                        ' power 1.6, 40 kPa pre-pressure gives (160 - 40) / 160 = 0.75, and a
                        ' total of 5.00 becomes 3.75 in lst40 row 1.
                        If nPrePress = 1 Then
                            frmEvaluate.DefInstance.lst0.Items.Add((Format(gPower100, "Fixed")))
                        Else
                            ' nTruck 1 makes fnPrePress subtract the pre-pressure, so for the
                            ' vehicle the ratio is below 1.
                            gSumRet = fnCountRet((nPrePress), (gPower150), (gPower100), (nTruck))
                            subMoveToList((nPrePress), (gSumRet))
                            subMoveToArray((nPrePress), (gSumRet))
                        End If
                    Next nIndex
                Case 2
                    frmEvaluate.DefInstance.lblPow200.Text = globarrstrInfoTexts(43)
                    nAdjPress = 200
                    gPower100 = arrgSumRet_200
                    gPower150 = 1.6

                    For nIndex = 1 To 8
                        Dim nPrePress As Short
                        nPrePress = nIndex

                        If nPrePress = 1 Then
                            frmEvaluate.DefInstance.lst0.Items.Add((Format(gPower100, "Fixed")))
                        Else
                            gSumRet = fnCountRet((nPrePress), (gPower150), (gPower100), (nTruck))
                            subMoveToList((nPrePress), (gSumRet))
                            subMoveToArray((nPrePress), (gSumRet))
                        End If
                    Next nIndex
                Case 3
                    frmEvaluate.DefInstance.lblPow300.Text = globarrstrInfoTexts(44)
                    nAdjPress = 300
                    gPower100 = arrgSumRet_300
                    gPower150 = 2.6

                    For nIndex = 1 To 8
                        Dim nPrePress As Short
                        nPrePress = nIndex
                        If nPrePress = 1 Then
                            frmEvaluate.DefInstance.lst0.Items.Add((Format(gPower100, "Fixed")))
                        Else
                            gSumRet = fnCountRet((nPrePress), (gPower150), (gPower100), (nTruck))
                            subMoveToList((nPrePress), (gSumRet))
                            subMoveToArray((nPrePress), (gSumRet))
                        End If
                    Next nIndex
                Case 4
                    ' 450 kPa sets the text of its own power header, lblPow450.
                    frmEvaluate.DefInstance.lblPow450.Text = globarrstrInfoTexts(45)
                    nAdjPress = 450
                    gPower100 = arrgSumRet_450
                    gPower150 = 4.1

                    For nIndex = 1 To 8
                        Dim nPrePress As Short
                        nPrePress = nIndex

                        If nPrePress = 1 Then
                            frmEvaluate.DefInstance.lst0.Items.Add((Format(gPower100, "Fixed")))
                        Else
                            gSumRet = fnCountRet((nPrePress), (gPower150), (gPower100), (nTruck))
                            subMoveToList((nPrePress), (gSumRet))
                            subMoveToArray((nPrePress), (gSumRet))
                        End If
                    Next nIndex
            End Select
        Next nPressA
    End Sub
    ''' <summary>
    ''' Sets nEvent to 1, prepares the law form text and swaps the main form for the law form.
    ''' </summary>
    Public Sub subEvaluateClick()
        
        nEvent = 1
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        subFill_Text_Law()
        System.Windows.Forms.Cursor.Current = Cursors.Default
        frmLawDemands.DefInstance.Show()
        frmBromSta.DefInstance.Hide()
    End Sub
    Public Sub subCheck_Diff(ByVal nAdjPress As Short, ByVal nPrePress As Short)
        '=========================================================================================================
        '= Check the difference between trailer result and simulated vehicle result
        '= Check if result is wihin requirements which are noted in frmEvaluate.lblHelp.
        '= If result is wihin requirements a hit is made this consists of a marked value
        '= in lst0 - lst60 and also in lstTrail list box

        '= A control value is set to an array of values that is equal to the number of
        '= values in each list box (arrgSumRet...).  If an item that is choosen for evaluation
        '= is wihin the demands of the requirements, the control value -1 is set to both lists.
        '= When the subsequent values are controlled they are checked to see if their control value
        '= is also -1, which indicates that the possible choosen item does not meet the demands.

        '==========================================================================================================

        Dim gDiff As Single
        ' nItems is the zero-based row index into the vehicle columns and into lstTrail.
        Dim nItems As Short

        ' Row index follows the fill order: 100 -> 0, 200 -> 1, 300 -> 2, 450 -> 3. Any other
        ' pressure shows an error and ends the application.
        Select Case nAdjPress
            Case 100
                nItems = 0
            Case 200
                nItems = 1
            Case 300
                nItems = 2
            Case 450
                nItems = 3
            Case Else
                Msg = globarrstrInfoTexts(191)
                MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                System.Windows.Forms.Cursor.Current = Cursors.Default
                End
        End Select

        Select Case nPrePress
            Case 0
                ' gDiff holds the vehicle value from column lst0, not a difference;
                ' fnCheck_VehSum_TraSum subtracts the trailer row itself. On failure, the vehicle
                ' row and the trailer row for this pressure are both flagged.
                gDiff = CSng(frmEvaluate.DefInstance.lst0.Items(nItems).ToString)
                If fnCheck_VehSum_TraSum(nAdjPress, gDiff, nPrePress) = False Then
                    lst0Selected(nItems) = -1
                    lstTrailSelected(nItems) = -1 'Changed 20091012
                End If

            Case 5

                gDiff = CSng(frmEvaluate.DefInstance.lst5.Items(nItems).ToString)
                If fnCheck_VehSum_TraSum(nAdjPress, gDiff, nPrePress) = False Then
                    lst5Selected(nItems) = -1
                    lstTrailSelected(nItems) = -1 'Changed 20091012
                End If

            Case 10
                gDiff = CSng(frmEvaluate.DefInstance.lst10.Items(nItems).ToString)
                If fnCheck_VehSum_TraSum(nAdjPress, gDiff, nPrePress) = False Then
                    lst10Selected(nItems) = -1
                    lstTrailSelected(nItems) = -1 'Changed 20091012
                End If

            Case 20
                gDiff = CSng(frmEvaluate.DefInstance.lst20.Items(nItems).ToString)
                If fnCheck_VehSum_TraSum(nAdjPress, gDiff, nPrePress) = False Then
                    lst20Selected(nItems) = -1
                    lstTrailSelected(nItems) = -1 'Changed 20091012
                End If

            Case 30
                gDiff = CSng(frmEvaluate.DefInstance.lst30.Items(nItems).ToString)
                If fnCheck_VehSum_TraSum(nAdjPress, gDiff, nPrePress) = False Then
                    lst30Selected(nItems) = -1
                    lstTrailSelected(nItems) = -1 'Changed 20091012

                End If

            Case 40
                gDiff = CSng(frmEvaluate.DefInstance.lst40.Items(nItems).ToString)
                If fnCheck_VehSum_TraSum(nAdjPress, gDiff, nPrePress) = False Then
                    lst40Selected(nItems) = -1
                    lstTrailSelected(nItems) = -1 'Changed 20091012
                End If

            Case 50

                gDiff = CSng(frmEvaluate.DefInstance.lst50.Items(nItems).ToString)
                If fnCheck_VehSum_TraSum(nAdjPress, gDiff, nPrePress) = False Then
                    lst50Selected(nItems) = -1
                    lstTrailSelected(nItems) = -1 'Changed 20091012

                End If

            Case 60
                gDiff = CSng(frmEvaluate.DefInstance.lst60.Items(nItems).ToString)
                If fnCheck_VehSum_TraSum(nAdjPress, gDiff, nPrePress) = False Then
                    lst60Selected(nItems) = -1
                    lstTrailSelected(nItems) = -1 'Changed 20091012
                End If

            ' Only the eight listed pre-pressures are accepted; anything else ends the
            ' application.
            Case Else
                MessageBox.Show(globarrstrInfoTexts(191), " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                System.Windows.Forms.Cursor.Current = Cursors.Default
                End
        End Select
    End Sub
    ''' <summary>
    ''' Runs the vehicle-to-trailer comparison for one adjusted pressure across all eight
    ''' pre-pressure columns, from 0 to 60 kPa. Every column that fails flags its row and the
    ''' trailer row and overwrites Msg_Eval. Afterwards Msg_Eval_Help is appended on a new line.
    ''' </summary>
    Public Sub subCheck_Diff_PrePress(ByVal nAdjPress As Short)

        Dim nPrePressA As Short
        Dim nPrePress As Short

        Dim NewLine As Object = Chr(10)
        For nPrePressA = 1 To 8
            Select Case nPrePressA
                Case 1
                    nPrePress = 0
                Case 2
                    nPrePress = 5
                Case 3
                    nPrePress = 10
                Case 4
                    nPrePress = 20
                Case 5
                    nPrePress = 30
                Case 6
                    nPrePress = 40
                Case 7
                    nPrePress = 50
                Case 8
                    nPrePress = 60

                Case Else
                    Msg = globarrstrInfoTexts(191)
                    MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    System.Windows.Forms.Cursor.Current = Cursors.Default
                    End

            End Select

            ' This relies on each column already holding a row for nAdjPress, which
            ' subEvaluate_Fill_lst_Veh provides.
            Call subCheck_Diff(nAdjPress, nPrePress)

        Next nPrePressA
        ' When no message exists, the helper text takes its place and no leading line feed is
        ' added.
        If Msg_Eval = "" Then
            Msg_Eval = Msg_Eval_Help
        Else
            Msg_Eval = Msg_Eval & NewLine & Msg_Eval_Help
        End If

    End Sub
    ''' <summary>
    ''' Checks one trailer value against the law limit and flags that adjusted pressure's trailer
    ''' row with -1 when fnGetTb_Law_Limit returns False. If the "Brake" database cannot be opened,
    ''' the application ends. A globnLaw of 1 or 2 is passed on as law 1 and 3 as law 3; any other
    ''' value leaves nLaw at 0.
    ''' </summary>
    Public Sub subCheck_listval_Tra(ByVal nAdjPress As Short, ByVal nPrePress As Short)
        Dim nItems As Short
        Dim nIndex As Short
        Dim gDiff As Single
        Dim nLaw As Short
        Dim hTB_Truck As Integer
        Dim nHitCount As Short
        Dim sDatabaseName As String = "Brake"
        Dim bExcl As Short = False
        Dim bReadonly As Short = False
        Dim nMode As Short = False

        If fnOpenDatabase(sDatabaseName, bExcl, bReadonly, nMode) = False Then
            System.Windows.Forms.Cursor.Current = Cursors.Default
            End
        End If

        Call TBOpenLaw_Limit()
        If globnLaw = 1 Or globnLaw = 2 Then
            nLaw = 1

        ElseIf globnLaw = 3 Then
            nLaw = 3

        End If

        ' nItems is one-based here (100 -> 1 … 450 -> 4), because the trailer arrays hold their
        ' results at indices 1 to 4.
        Select Case nAdjPress
            Case 100
                nItems = 1
            Case 200
                nItems = 2
            Case 300
                nItems = 3
            Case 450
                nItems = 4

            Case Else
                MessageBox.Show(globarrstrInfoTexts(191), " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                System.Windows.Forms.Cursor.Current = Cursors.Default
                End
        End Select


        Select Case nPrePress
            ' At 0 kPa the value comes from lstTrail, whose rows are zero-based, so the index is
            ' lowered by one first.
            Case 0
                nItems = nItems - 1
                gDiff = CSng(frmEvaluate.DefInstance.lstTrail.Items(nItems).ToString)
                If fnGetTb_Law_Limit(nAdjPress, (gDiff), (nLaw)) = False Then
                    lstTrailSelected(nItems) = -1
                End If
            Case 5
                ' For the other pre-pressures the value comes from the trailer array, and the flag
                ' goes to lstTrailSelected(nItems - 1). Example: 300 kPa at 20 kPa reads
                ' arrgRet_20_Tra(3) and flags row 2. There is one trailer flag per adjusted
                ' pressure, whatever the pre-pressure.
                gDiff = arrgRet_5_Tra(nItems)
                If fnGetTb_Law_Limit(nAdjPress, (gDiff), (nLaw)) = False Then
                    lstTrailSelected(nItems - 1) = -1
                End If
            Case 10
                gDiff = arrgRet_10_Tra(nItems)
                If fnGetTb_Law_Limit(nAdjPress, (gDiff), (nLaw)) = False Then
                    lstTrailSelected(nItems - 1) = -1
                End If
            Case 20
                gDiff = arrgRet_20_Tra(nItems)
                If fnGetTb_Law_Limit(nAdjPress, (gDiff), (nLaw)) = False Then
                    lstTrailSelected(nItems - 1) = -1
                End If
            Case 30
                gDiff = arrgRet_30_Tra(nItems)
                If fnGetTb_Law_Limit(nAdjPress, (gDiff), (nLaw)) = False Then
                    lstTrailSelected(nItems - 1) = -1
                End If
            Case 40
                gDiff = arrgRet_40_Tra(nItems)
                If fnGetTb_Law_Limit(nAdjPress, (gDiff), (nLaw)) = False Then
                    lstTrailSelected(nItems - 1) = -1
                End If
            Case 50
                gDiff = arrgRet_50_Tra(nItems)
                If fnGetTb_Law_Limit(nAdjPress, (gDiff), (nLaw)) = False Then
                    lstTrailSelected(nItems - 1) = -1
                End If
            Case 60
                gDiff = arrgRet_60_Tra(nItems)
                If fnGetTb_Law_Limit(nAdjPress, (gDiff), (nLaw)) = False Then
                    lstTrailSelected(nItems - 1) = -1
                End If

            Case Else
                MessageBox.Show(globarrstrInfoTexts(191), " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                System.Windows.Forms.Cursor.Current = Cursors.Default
                End
        End Select
    End Sub
    ''' <summary>
    ''' Checks one vehicle cell (the column for nPrePress, the row for nAdjPress) against the law
    ''' limit and flags that cell's row with -1 when the limit is not met. The parameter order is
    ''' pre-pressure first, the reverse of subCheck_listval_Tra. For the vehicle, law 3 is passed on
    ''' as 2, not 3.
    ''' </summary>
    Public Sub subCheck_listval_Veh(ByVal nPrePress As Short, ByVal nAdjPress As Short)
        Dim nItems As Short
        Dim nIndex As Short
        Dim gDiff As Single
        Dim nLaw As Short
        Dim hTB_Truck As Integer
        Dim nHitCount As Short
        Dim sDatabaseName As String = "Brake"
        Dim bExcl As Short = False
        Dim bReadonly As Short = False
        Dim nMode As Short = False

        ' A database that cannot be opened ends the application before any check runs.
        If fnOpenDatabase(sDatabaseName, bExcl, bReadonly, nMode) = False Then
            System.Windows.Forms.Cursor.Current = Cursors.Default
            End
        End If
        Call TBOpenLaw_Limit()
        If globnLaw = 1 Or globnLaw = 2 Then
            nLaw = 1

        ElseIf globnLaw = 3 Then
            nLaw = 2

        End If

        ' Zero-based row index into the vehicle columns, following their fill order.
        Select Case nAdjPress
            Case 100
                nItems = 0
            Case 200
                nItems = 1
            Case 300
                nItems = 2
            Case 450
                nItems = 3

            Case Else
                MessageBox.Show(globarrstrInfoTexts(191), " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                System.Windows.Forms.Cursor.Current = Cursors.Default
                End
        End Select


        Select Case nPrePress
            Case 0
                ' The cell text is parsed back to a number. The column must already hold at least
                ' nItems + 1 rows, or indexing throws.
                gDiff = CSng(frmEvaluate.DefInstance.lst0.Items(nItems).ToString)

                If fnGetTb_Law_Limit((nAdjPress), (gDiff), (nLaw)) = False Then
                    lst0Selected(nItems) = -1
                End If
            Case 5
                gDiff = CSng(frmEvaluate.DefInstance.lst5.Items(nItems).ToString)
                If fnGetTb_Law_Limit((nAdjPress), (gDiff), (nLaw)) = False Then
                    lst5Selected(nItems) = -1
                End If
            Case 10
                gDiff = CSng(frmEvaluate.DefInstance.lst10.Items(nItems).ToString)
                If fnGetTb_Law_Limit((nAdjPress), (gDiff), (nLaw)) = False Then
                    lst10Selected(nItems) = -1
                End If
            Case 20
                gDiff = CSng(frmEvaluate.DefInstance.lst20.Items(nItems).ToString)
                If fnGetTb_Law_Limit((nAdjPress), (gDiff), (nLaw)) = False Then
                    lst20Selected(nItems) = -1
                End If
            Case 30
                gDiff = CSng(frmEvaluate.DefInstance.lst30.Items(nItems).ToString)
                If fnGetTb_Law_Limit((nAdjPress), (gDiff), (nLaw)) = False Then
                    lst30Selected(nItems) = -1
                End If
            Case 40
                gDiff = CSng(frmEvaluate.DefInstance.lst40.Items(nItems).ToString)
                If fnGetTb_Law_Limit((nAdjPress), (gDiff), (nLaw)) = False Then
                    lst40Selected(nItems) = -1
                End If
            Case 50
                gDiff = CSng(frmEvaluate.DefInstance.lst50.Items(nItems).ToString)
                If fnGetTb_Law_Limit((nAdjPress), (gDiff), (nLaw)) = False Then
                    lst50Selected(nItems) = -1
                End If
            Case 60
                gDiff = CSng(frmEvaluate.DefInstance.lst60.Items(nItems).ToString)
                If fnGetTb_Law_Limit((nAdjPress), (gDiff), (nLaw)) = False Then
                    lst60Selected(nItems) = -1
                End If

            Case Else
                MessageBox.Show(globarrstrInfoTexts(191), " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                System.Windows.Forms.Cursor.Current = Cursors.Default
                End
        End Select
    End Sub
    ''' <summary>
    ''' Runs the vehicle law check for one adjusted pressure down all eight pre-pressure columns, so
    ''' every row for that pressure gets its flag set or left unchanged.
    ''' </summary>
    Public Sub subCheck_listval_Veh_PrePress(ByVal nAdjPress As Short)
        Dim nPrePress As Short
        Dim nPrePressA As Short

        For nPrePressA = 1 To 8
            Select Case nPrePressA
                Case 1
                    nPrePress = 0
                Case 2
                    nPrePress = 5
                Case 3
                    nPrePress = 10
                Case 4
                    nPrePress = 20
                Case 5
                    nPrePress = 30
                Case 6
                    nPrePress = 40
                Case 7
                    nPrePress = 50
                Case 8
                    nPrePress = 60

                Case Else
                    MessageBox.Show(globarrstrInfoTexts(191), " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    System.Windows.Forms.Cursor.Current = Cursors.Default
                    End
            End Select
            Call subCheck_listval_Veh(nPrePress, nAdjPress)
        Next nPrePressA
    End Sub
    ''' <summary>
    ''' Full evaluation run: clear lists and colors, fill vehicle and trailer results, reset flags,
    ''' set captions, select 200 kPa, and then run whichever checks the available data allows. The
    ''' order matters: the checks index into the filled lists, and the flags must be cleared before
    ''' the checks set them.
    ''' </summary>
    Public Sub subCheck_Truck()
        Dim nPowAdjA As Short 'Adjusted Power
        Dim nPowAdj As Short
        Dim nPrePressA As Short
        Dim nPrePress As Short
        Dim nValOrig As Short
        Dim lAdjustPress As Short
        Dim lPrePress As Short
        subClear_lst_Evaluate()
        Call subRemove_Color()
        Call SubRemove_Color_Tra()
        Msg_Eval = ""
        frmEvaluate.DefInstance.lblMessage1.Text = ""
        Call subEvaluate_Fill_lst_Veh()
        Call subEvaluate_Fill_lst_Tra()
        Call subClearListBox()
        Call subFill_Text_Eval()
        ' Row 1 exists only because subFill_Text_Eval has just refilled lstAdjPress with 100, 200
        ' and 300.
        frmEvaluate.DefInstance.lstAdjPress.SelectedIndex = 1 ' 200 kPa

        If frmEvaluate.DefInstance.lstAdjPress.Enabled = True Then
            frmEvaluate.DefInstance.lblPow100.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
            frmEvaluate.DefInstance.lblPow200.ForeColor = System.Drawing.ColorTranslator.FromOle((&HFF0000))
            frmEvaluate.DefInstance.lblPow300.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        End If

        ' lPrePress holds 450 and is passed as a second adjusted pressure, so every check runs at
        ' both 450 and 200 kPa and flags both rows.
        lAdjustPress = 200
        lPrePress = 450 ' 20K-1-2.32 To 3.40  From 2-2.32

        ' Val returns 0 for text that is not a number, so an empty label makes the trailer checks
        ' use the 0 kPa row.
        nValOrig = Val(frmEvaluate.DefInstance.lblPrePressTra.Text)
        ' When the 100 and 450 totals are both zero, that side counts as having no data. With
        ' neither side the message is left empty; with one side only that side's law checks run;
        ' with both, the law checks, the difference sweep and the pre-pressure search all run.
        If arrgSumRet_100 = 0 And arrgSumRet_450 = 0 Then
            If arrgSumRet_100_Tra = 0 And arrgSumRet_450_Tra = 0 Then
                frmEvaluate.DefInstance.lblMessage1.Text = ""
            Else
                Call subCheck_listval_Tra(lPrePress, nValOrig)
                Call subCheck_listval_Tra(lAdjustPress, nValOrig)
                frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval
            End If
        Else
            If arrgSumRet_100_Tra = 0 And arrgSumRet_450_Tra = 0 Then
                Call subCheck_listval_Veh_PrePress(lPrePress)
                Call subCheck_listval_Veh_PrePress(lAdjustPress)
                frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval
            Else
                Call subCheck_listval_Veh_PrePress(lPrePress)
                Call subCheck_listval_Veh_PrePress(lAdjustPress)
                Call subCheck_listval_Tra(lPrePress, nValOrig)
                Call subCheck_listval_Tra(lAdjustPress, nValOrig)

                ' The difference sweep and the search run only when both sides have data, because
                ' both compare vehicle columns with lstTrail.
                Call subCheck_Diff_PrePress(lAdjustPress) ' 20K-1-2.32

                ' subSeek_PrePress reads the 200 kPa selection made above and may call
                ' subFixDialog, which replaces Msg_Eval before it is shown.
                Call subSeek_PrePress(lAdjustPress)

                frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval

            End If

        End If
        System.Windows.Forms.Cursor.Current = Cursors.Default
        frmEvaluate.DefInstance.Show()
        frmLawDemands.DefInstance.Hide()
        frmFetchTruck.DefInstance.Hide()
    End Sub
    ''' <summary>
    ''' Colors one vehicle column &amp;HC0 to mark it. Any pre-pressure outside the eight known
    ''' values shows an error and ends the application.
    ''' </summary>
    Public Sub subMoveRedColor(ByVal nPrePress As Short)
        Select Case nPrePress
            Case 0
                frmEvaluate.DefInstance.lst0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0) 'RED
            Case 5
                frmEvaluate.DefInstance.lst5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0) 'RED
            Case 10
                frmEvaluate.DefInstance.lst10.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0) 'RED
            Case 20
                frmEvaluate.DefInstance.lst20.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0) 'red
            Case 30
                frmEvaluate.DefInstance.lst30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0) 'RED
            Case 40
                frmEvaluate.DefInstance.lst40.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0) 'RED
            Case 50
                frmEvaluate.DefInstance.lst50.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0) 'RED
            Case 60
                frmEvaluate.DefInstance.lst60.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0) 'RED

            Case Else
                MessageBox.Show(globarrstrInfoTexts(191), " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                System.Windows.Forms.Cursor.Current = Cursors.Default
                End

        End Select
    End Sub
    ''' <summary>
    ''' Maps noPress 2 to 8 to the arrays for 5 to 60 kPa. It writes at that array's current counter
    ''' and then raises the counter, so the call order decides the row: the first call after a reset
    ''' writes index 1. Other noPress values store nothing.
    ''' </summary>
    Public Sub subMoveToArray(ByVal noPress As Short, ByVal gSumPress As Single)
        ' Render the given value into the correct array
        Select Case noPress
            Case 2
                arrgRet_5(nHighestNum_Ret_5) = gSumPress
                nHighestNum_Ret_5 = nHighestNum_Ret_5 + 1
            Case 3
                arrgRet_10(nHighestNum_Ret_10) = gSumPress
                nHighestNum_Ret_10 = nHighestNum_Ret_10 + 1
            Case 4
                arrgRet_20(nHighestNum_Ret_20) = gSumPress
                nHighestNum_Ret_20 = nHighestNum_Ret_20 + 1
            Case 5
                arrgRet_30(nHighestNum_Ret_30) = gSumPress
                nHighestNum_Ret_30 = nHighestNum_Ret_30 + 1
            Case 6
                arrgRet_40(nHighestNum_Ret_40) = gSumPress
                nHighestNum_Ret_40 = nHighestNum_Ret_40 + 1
            Case 7
                arrgRet_50(nHighestNum_Ret_50) = gSumPress
                nHighestNum_Ret_50 = nHighestNum_Ret_50 + 1
            Case 8
                arrgRet_60(nHighestNum_Ret_60) = gSumPress
                nHighestNum_Ret_60 = nHighestNum_Ret_60 + 1

        End Select
    End Sub
    ''' <summary>
    ''' Trailer counterpart of subMoveToArray, with the same mapping and counters. It writes into
    ''' the arrays sized 0 to 5 by subEvaluate_Fill_lst_Tra.
    ''' </summary>
    Public Sub subMoveToArrayTra(ByVal noPress As Short, ByVal gSumPress As Single)
        ' Render the given value into the correct array
        Select Case noPress
            Case 2
                arrgRet_5_Tra(nHighestNum_Ret_5_Tra) = gSumPress
                nHighestNum_Ret_5_Tra = nHighestNum_Ret_5_Tra + 1
            Case 3
                arrgRet_10_Tra(nHighestNum_Ret_10_Tra) = gSumPress
                nHighestNum_Ret_10_Tra = nHighestNum_Ret_10_Tra + 1
            Case 4
                arrgRet_20_Tra(nHighestNum_Ret_20_Tra) = gSumPress
                nHighestNum_Ret_20_Tra = nHighestNum_Ret_20_Tra + 1
            Case 5
                arrgRet_30_Tra(nHighestNum_Ret_30_Tra) = gSumPress
                nHighestNum_Ret_30_Tra = nHighestNum_Ret_30_Tra + 1
            Case 6
                arrgRet_40_Tra(nHighestNum_Ret_40_Tra) = gSumPress
                nHighestNum_Ret_40_Tra = nHighestNum_Ret_40_Tra + 1
            Case 7
                arrgRet_50_Tra(nHighestNum_Ret_50_Tra) = gSumPress
                nHighestNum_Ret_50_Tra = nHighestNum_Ret_50_Tra + 1
            Case 8
                arrgRet_60_Tra(nHighestNum_Ret_60_Tra) = gSumPress
                nHighestNum_Ret_60_Tra = nHighestNum_Ret_60_Tra + 1

        End Select
    End Sub
    ''' <summary>
    ''' Appends a formatted value to the vehicle column for noPress 2 to 8. Because it appends, the
    ''' list row equals the call order. The 0 kPa column is not handled here;
    ''' subEvaluate_Fill_lst_Veh fills it directly.
    ''' </summary>
    Public Sub subMoveToList(ByVal noPress As Short, ByVal gSumPress As Single)
        Select Case noPress
            Case 2
                frmEvaluate.DefInstance.lst5.Items.Add((Format(gSumPress, "Fixed")))
            Case 3
                frmEvaluate.DefInstance.lst10.Items.Add((Format(gSumPress, "Fixed")))
            Case 4
                frmEvaluate.DefInstance.lst20.Items.Add((Format(gSumPress, "Fixed")))
            Case 5
                frmEvaluate.DefInstance.lst30.Items.Add((Format(gSumPress, "Fixed")))
            Case 6
                frmEvaluate.DefInstance.lst40.Items.Add((Format(gSumPress, "Fixed")))
            Case 7
                frmEvaluate.DefInstance.lst50.Items.Add((Format(gSumPress, "Fixed")))
            Case 8
                frmEvaluate.DefInstance.lst60.Items.Add((Format(gSumPress, "Fixed")))

        End Select
    End Sub
    ''' <summary>
    ''' Re-evaluates for the adjusted pressure chosen in lstAdjPress and the trailer pre-pressure
    ''' shown in lblPrePressTra. It clears the message, colors and flags first and then follows the
    ''' same three data cases as subCheck_Truck.
    ''' </summary>
    Public Sub subPrePress()

        ' 2004-YY-XX  YY = Month, XX = day, if several changes the same month then XX is incremented by 1 until 99

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' With no adjusted pressure selected it shows an error and does nothing else.
        If frmEvaluate.DefInstance.lstAdjPress.SelectedIndex < 0 Then
            MessageBox.Show(globarrstrInfoTexts(190), " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            System.Windows.Forms.Cursor.Current = Cursors.Default
        Else
            Dim Msg_PrePress As String
            Msg_Eval = ""

            subRemove_Color()
            Call subClearListBox()
            Dim nCounter As Short
            Dim nAdjPress As Short
            Dim nPrePress As Short

            nCounter = frmEvaluate.DefInstance.lstAdjPress.SelectedIndex

            ' The list item text carries Str's leading space, which Val ignores.
            nAdjPress = (Val(frmEvaluate.DefInstance.lstAdjPress.Items(nCounter).ToString))

            nPrePress = Val(frmEvaluate.DefInstance.lblPrePressTra.Text)

            If arrgSumRet_100 = 0 And arrgSumRet_450 = 0 Then
                If arrgSumRet_100_Tra = 0 And arrgSumRet_450_Tra = 0 Then
                    frmEvaluate.DefInstance.lblMessage1.Text = ""
                Else
                    Call subCheck_listval_Tra(nAdjPress, nPrePress)
                    ' The message built by this run decides, not the label text left from before.
                    If Len(Trim(Msg_Eval)) > 1 Then
                        frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval
                    Else
                        ' The second check at 450 kPa runs only when the first gave no message, and
                        ' adds its flags to those already set.
                        Call subCheck_listval_Tra(450, (nPrePress))
                        ' If neither pass produced a message, Msg_Eval is built from text 255 and
                        ' the pressure name chosen by the selected text, and then shown.
                        If Msg_Eval = "" Then
                            Select Case Trim(frmEvaluate.DefInstance.lstAdjPress.Text)
                                Case "100"
                                    Msg_Eval = globarrstrInfoTexts(255) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(42) & ")."
                                Case "200"
                                    Msg_Eval = globarrstrInfoTexts(255) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(43) & ")."
                                Case "300"
                                    Msg_Eval = globarrstrInfoTexts(255) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(44) & ")."
                                Case "450"
                                    Msg_Eval = globarrstrInfoTexts(255) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(45) & ")."
                            End Select
                            frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval

                        Else
                            frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval
                        End If
                    End If

                End If
            Else
                If arrgSumRet_100_Tra = 0 And arrgSumRet_450_Tra = 0 Then
                    ' Vehicle-only case: sweep every column at the chosen pressure, and repeat at
                    ' 450 only if no message came out of the first sweep.
                    Call subCheck_listval_Veh_PrePress(nAdjPress)
                    If Len(Trim(Msg_Eval)) > 1 Then
                        frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval
                    Else
                        Call subCheck_listval_Veh_PrePress(450)
                        If Msg_Eval = "" Then

                            Select Case Trim(frmEvaluate.DefInstance.lstAdjPress.Text)
                                Case "100"
                                    Msg_Eval = globarrstrInfoTexts(255) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(42) & ")."
                                Case "200"
                                    Msg_Eval = globarrstrInfoTexts(255) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(43) & ")."
                                Case "300"
                                    Msg_Eval = globarrstrInfoTexts(255) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(44) & ")."
                                Case "450"
                                    Msg_Eval = globarrstrInfoTexts(255) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(45) & ")."
                            End Select
                            frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval

                        Else
                            frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval
                        End If
                    End If
                Else
                    ' Both sides: vehicle sweep, trailer check and difference sweep at the chosen
                    ' pressure, all adding to the same flags and message.
                    Call subCheck_listval_Veh_PrePress(nAdjPress)
                    Call subCheck_listval_Tra(nAdjPress, nPrePress)
                    Call subCheck_Diff_PrePress(nAdjPress)

                    If Msg_Eval = "" Then
                        ' The 450 kPa checks run only when the first round left Msg_Eval empty.
                        ' Whatever Msg_Eval holds afterwards goes into the label.
                        Call subCheck_listval_Veh_PrePress(450)
                        Call subCheck_listval_Tra(450, (nPrePress))

                        If Msg_Eval = "" Then
                            frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval
                        Else
                            frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval
                        End If
                    Else
                        frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval
                    End If

                End If
            End If
            System.Windows.Forms.Cursor.Current = Cursors.Default
            frmEvaluate.DefInstance.Show()

        End If
    End Sub
    ''' <summary>
    ''' Resets the eight vehicle columns and their headers to &amp;H808. lstTrail and lblTraPress
    ''' are left alone; SubRemove_Color_Tra resets those.
    ''' </summary>
    Public Sub subRemove_Color()

        frmEvaluate.DefInstance.lst0.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lst5.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lst10.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lst20.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lst30.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lst40.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lst50.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lst60.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))


        frmEvaluate.DefInstance.lblpr60.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lblpr50.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lblpr40.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lblpr30.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lblpr20.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lblpr10.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lblpr5.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lblpr0.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))


    End Sub
    ''' <summary>
    ''' Resets the trailer list and the trailer pressure label to the same color that
    ''' subRemove_Color uses.
    ''' </summary>
    Public Sub SubRemove_Color_Tra()

        frmEvaluate.DefInstance.lstTrail.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
        frmEvaluate.DefInstance.lblTraPress.ForeColor = System.Drawing.ColorTranslator.FromOle((&H808))
    End Sub
    Public Sub subRemove_lstColor()
        '-----------------------------------------------------------------------------
        ' 2006-09-21
        ' RESETS THE LIST COLORS TO THE DEFAULT
        '-----------------------------------------------------------------------------

        ' DEFAULT = &H80000008
        ' RED = &HC0 RED


        ' RESULTS TO THE LEFT

        frmEvaluate.DefInstance.lst0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        ' Unlike subRemove_Color, this covers lstTrail as well but none of the header labels. It
        ' is called from fnCheck_VehSum_TraSum each time a comparison fails.
        frmEvaluate.DefInstance.lst5.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        frmEvaluate.DefInstance.lst10.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        frmEvaluate.DefInstance.lst20.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        frmEvaluate.DefInstance.lst30.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        frmEvaluate.DefInstance.lst40.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        frmEvaluate.DefInstance.lst50.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        frmEvaluate.DefInstance.lst60.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        frmEvaluate.DefInstance.lstTrail.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)

    End Sub
    ''' <summary>
    ''' Picks the row to search from the text shown in lstAdjPress, not from nAdjPress: "100" -&gt;
    ''' row 0, "200" -&gt; row 1, "300" -&gt; row 2. Any other text, including an empty one, starts
    ''' no search.
    ''' </summary>
    Public Sub subSeek_PrePress(ByVal nAdjPress As Short)
        Select Case Trim(frmEvaluate.DefInstance.lstAdjPress.Text)
            Case "100"
                Call subSeek_PrePress_kPa(0, 100)
            Case "200"
                Call subSeek_PrePress_kPa(1, 200)
            Case "300"
                Call subSeek_PrePress_kPa(2, 300)
        End Select
    End Sub
    ''' <summary>
    ''' Looks for the highest pre-pressure column whose vehicle value fits the trailer value for row
    ''' nIndex, and passes the first match to subFixDialog. The search runs only when the trailer
    ''' row meets the law limit and the trailer's 450 kPa row is not flagged.
    ''' </summary>
    Public Sub subSeek_PrePress_kPa(ByVal nIndex As Short, ByVal nAdjPress As Short)
        Dim gDiff As Single
        Dim nPrePressDiff As Short
        Dim nPrePressFind As Short
        Dim nValOrig As Short
        Dim nLaw As Short
        Dim hTB_Truck As Integer
        Dim nHitCount As Short
        Dim nPowDiff As Short
        Dim Msg_Eval_Save As String
        Dim msgColor_Found As Image
        Dim nFind As Short
        Dim sDatabaseName As String = "Brake"
        Dim bExcl As Short = False
        Dim bReadonly As Short = False
        Dim nMode As Short = False

        ' nFind is the accepted difference: below 2 at 100 and 200 kPa, below 3 at 300 kPa.
        Select Case nAdjPress
            Case 100

                nFind = 2
            Case 200

                nFind = 2
            Case 300

                nFind = 3
        End Select

        ' The law table must be open for fnGetTb_Law_Limit; if the database cannot be opened, the
        ' application ends.
        If fnOpenDatabase(sDatabaseName, bExcl, bReadonly, nMode) = False Then
            System.Windows.Forms.Cursor.Current = Cursors.Default
            End
        End If
        Call TBOpenLaw_Limit()

        If globnLaw = 1 Or globnLaw = 2 Then
            nLaw = 1 'FRAM
        ElseIf globnLaw = 3 Then
            nLaw = 3 'BAK
        End If
        ' Msg_Eval is saved and put back on both branches, so nothing the limit lookup writes
        ' there survives.
        Msg_Eval_Save = Msg_Eval

        If fnGetTb_Law_Limit(nAdjPress, CSng(frmEvaluate.DefInstance.lstTrail.Items(nIndex).ToString), (nLaw)) = True Then
            Msg_Eval = Msg_Eval_Save
        Else

            Msg_Eval = Msg_Eval_Save
            Exit Sub ' Not found

        End If

        ' A flagged 450 kPa trailer row stops the search before any column is tried.
        If lstTrailSelected(3) = -1 Then Exit Sub
        ' A column qualifies only if neither its row for this pressure nor its 450 kPa row (index
        ' 3) has been flagged. CShort rounds the difference to a whole number. Example: 4.30 -
        ' 3.00 = 1.30 rounds to 1, which is within 0 to 1 for nFind 2, so 60 kPa is chosen.
        If lst60Selected(nIndex) = 0 And lst60Selected(3) = 0 Then
            nPrePressDiff = CShort(CSng(frmEvaluate.DefInstance.lst60.Items(nIndex).ToString) - CSng(frmEvaluate.DefInstance.lstTrail.Items(nIndex).ToString))
            ' The vehicle value must be at least the trailer value, and the rounded difference
            ' must stay below nFind. Exit Sub after a match keeps subFixDialog to a single call.
            If nPrePressDiff >= 0 And nPrePressDiff < nFind Then
                nPrePressFind = 60

                Call subFixDialog(nPrePressFind, nAdjPress)

                Exit Sub
            End If
        End If

        ' Columns are tried from 60 down to 0 kPa, so a match at a higher pre-pressure always wins
        ' over a lower one.
        If lst50Selected(nIndex) = 0 And lst50Selected(3) = 0 Then
            nPrePressDiff = CShort(CSng(frmEvaluate.DefInstance.lst50.Items(nIndex).ToString) - CSng(frmEvaluate.DefInstance.lstTrail.Items(nIndex).ToString))
            If nPrePressDiff >= 0 And nPrePressDiff < nFind Then
                nPrePressFind = 50

                Call subFixDialog(nPrePressFind, nAdjPress)

                Exit Sub
            End If
        End If
        If lst40Selected(nIndex) = 0 And lst40Selected(3) = 0 Then
            nPrePressDiff = CShort(CSng(frmEvaluate.DefInstance.lst40.Items(nIndex).ToString) - CSng(frmEvaluate.DefInstance.lstTrail.Items(nIndex).ToString))
            If nPrePressDiff >= 0 And nPrePressDiff < nFind Then
                nPrePressFind = 40
                Call subFixDialog(nPrePressFind, nAdjPress)
                Exit Sub
            End If
        End If
        If lst30Selected(nIndex) = 0 And lst30Selected(3) = 0 Then
            nPrePressDiff = CShort(CSng(frmEvaluate.DefInstance.lst30.Items(nIndex).ToString) - CSng(frmEvaluate.DefInstance.lstTrail.Items(nIndex).ToString))
            If nPrePressDiff >= 0 And nPrePressDiff < nFind Then
                nPrePressFind = 30
                Call subFixDialog(nPrePressFind, nAdjPress)
                Exit Sub
            End If
        End If
        If lst20Selected(nIndex) = 0 And lst20Selected(3) = 0 Then
            nPrePressDiff = CShort(CSng(frmEvaluate.DefInstance.lst20.Items(nIndex).ToString) - CSng(frmEvaluate.DefInstance.lstTrail.Items(nIndex).ToString))
            If nPrePressDiff >= 0 And nPrePressDiff < nFind Then
                nPrePressFind = 20
                Call subFixDialog(nPrePressFind, nAdjPress)
                Exit Sub
            End If
        End If


        If lst10Selected(nIndex) = 0 And lst10Selected(3) = 0 Then
            nPrePressDiff = CShort(CSng(frmEvaluate.DefInstance.lst10.Items(nIndex).ToString) - CSng(frmEvaluate.DefInstance.lstTrail.Items(nIndex).ToString))
            If nPrePressDiff >= 0 And nPrePressDiff < nFind Then
                nPrePressFind = 10
                Call subFixDialog(nPrePressFind, nAdjPress)
                Exit Sub
            End If
        End If
        If lst5Selected(nIndex) = 0 And lst5Selected(3) = 0 Then
            nPrePressDiff = CShort(CSng(frmEvaluate.DefInstance.lst5.Items(nIndex).ToString) - CSng(frmEvaluate.DefInstance.lstTrail.Items(nIndex).ToString))
            If nPrePressDiff >= 0 And nPrePressDiff < nFind Then

                nPrePressFind = 5
                Call subFixDialog(nPrePressFind, nAdjPress)
                Exit Sub
            End If
        End If
        ' For the 0 kPa column the Math.Abs test holds for every value, so only the upper bound
        ' decides and a negative difference also matches.
        If lst0Selected(nIndex) = 0 And lst0Selected(3) = 0 Then
            nPrePressDiff = CShort(CSng(frmEvaluate.DefInstance.lst0.Items(nIndex).ToString) - CSng(frmEvaluate.DefInstance.lstTrail.Items(nIndex).ToString))
            If Math.Abs(nPrePressDiff) >= 0 And nPrePressDiff < nFind Then
                nPrePressFind = 0
                Call subFixDialog(nPrePressFind, nAdjPress)
            Else
            End If
        Else
        End If
    End Sub
    ''' <summary>
    ''' Re-evaluates after the user changes the selection: it marks the power header for the
    ''' selected pressure, highlights the chosen vehicle and trailer pre-pressures, and reruns the
    ''' checks for globnPrePress and globnPrePressTra. The flags are not reset here, so -1 marks
    ''' from earlier checks stay in effect.
    ''' </summary>
    Public Sub subUpdate_lblMessage1_etc()
        Dim strPrePress As String

        Call subRemove_Color()

        Dim nPrePress As Short
        Dim nAdjPress As Short
        Dim nCounter As Short
        Dim nValOrig As String

        ' An adjusted pressure must be selected; with SelectedIndex at -1 the item lookup throws.
        strPrePress = Trim(frmEvaluate.DefInstance.lstAdjPress.Items(frmEvaluate.DefInstance.lstAdjPress.SelectedIndex).ToString)

        Select Case strPrePress
            Case "100"
                frmEvaluate.DefInstance.lblPow100.ForeColor = System.Drawing.ColorTranslator.FromOle((&HFF0000))
                frmEvaluate.DefInstance.lblPow200.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
                frmEvaluate.DefInstance.lblPow300.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
            Case "200"
                frmEvaluate.DefInstance.lblPow100.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
                frmEvaluate.DefInstance.lblPow200.ForeColor = System.Drawing.ColorTranslator.FromOle((&HFF0000))
                frmEvaluate.DefInstance.lblPow300.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
            Case "300"
                frmEvaluate.DefInstance.lblPow100.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
                frmEvaluate.DefInstance.lblPow200.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
                frmEvaluate.DefInstance.lblPow300.ForeColor = System.Drawing.ColorTranslator.FromOle((&HFF0000))
        End Select

        Call subHighLightPrePress(globnPrePress)
        Call subHighLightPrePressTra(globnPrePressTra)


        nAdjPress = Val(frmEvaluate.DefInstance.lstAdjPress.Items(frmEvaluate.DefInstance.lstAdjPress.SelectedIndex).ToString)

        ' 450 is used as a second adjusted pressure, so the chosen cells are checked at 450 and at
        ' the selected pressure.
        nPrePress = 450

        frmEvaluate.DefInstance.lblMessage1.Text = ""
        Msg_Eval = ""
        Call subCheck_listval_Veh(globnPrePress, nPrePress)
        Call subCheck_listval_Veh(globnPrePress, nAdjPress) 'Changed 20091012
        ' lstTrail is refilled with the trailer results for the chosen trailer pre-pressure, so
        ' the later subCheck_Diff compares the vehicle cell with that trailer row and not with the
        ' totals.
        Call subFillNewTra(globnPrePressTra)
        Call subCheck_listval_Tra(nAdjPress, globnPrePressTra)
        Call subCheck_listval_Tra(nPrePress, globnPrePressTra) 'Changed 20091012
        Call subCheck_Diff(nAdjPress, globnPrePress)

        frmEvaluate.DefInstance.lblMessage1.Text = ""
        ' The line feed is always inserted, so the label holds at least one character even when
        ' both messages are empty.
        frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval & Chr(10) & Msg_Eval_Help


        System.Windows.Forms.Cursor.Current = Cursors.Default

        ' Trim removes spaces but not the line feed, so a label holding only that line feed has
        ' length 1 and takes the Else path, where Msg_Eval is set to text 255 for the selected
        ' pressure.
        If Len(Trim(frmEvaluate.DefInstance.lblMessage1.Text)) > 1 Then
        Else
            Select Case Trim(frmEvaluate.DefInstance.lstAdjPress.Text)
                Case "100"
                    Msg_Eval = globarrstrInfoTexts(255) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(42) & ")."
                Case "200"
                    Msg_Eval = globarrstrInfoTexts(255) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(43) & ")."
                Case "300"
                    Msg_Eval = globarrstrInfoTexts(255) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(44) & ")."
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Maps noPress 2 to 8 to the pre-pressures 5, 10, 20, 30, 40, 50 and 60 kPa and returns
    ''' gRetardVal times the fnPrePress ratio. Any other noPress, including 1, skips every case and
    ''' returns 0.
    ''' </summary>
    Public Function fnCountRet(ByVal noPress As Short, ByVal gEffPower As Single, _
        ByVal gRetardVal As Single, ByVal nTruck As Short) As Single
        Dim nPrePress As Short
        Dim gSumPress As Single
        Dim gPrePress As Single
        Select Case noPress
            Case 2
                nPrePress = 5
                ' nTruck decides whether the pre-pressure lowers the ratio (vehicle, 1) or raises
                ' it (trailer, 2).
                gPrePress = fnPrePress(gEffPower, (nPrePress), (nTruck)) '5
                gSumPress = fnEvaluate(gRetardVal, gPrePress)
            Case 3
                nPrePress = 10
                gPrePress = fnPrePress(gEffPower, (nPrePress), (nTruck)) '10
                gSumPress = fnEvaluate(gRetardVal, gPrePress)
            Case 4
                nPrePress = 20
                gPrePress = fnPrePress(gEffPower, (nPrePress), (nTruck)) '20
                gSumPress = fnEvaluate(gRetardVal, gPrePress)
            Case 5
                nPrePress = 30
                gPrePress = fnPrePress(gEffPower, (nPrePress), (nTruck)) '30
                gSumPress = fnEvaluate(gRetardVal, gPrePress)
            Case 6
                nPrePress = 40
                gPrePress = fnPrePress(gEffPower, (nPrePress), (nTruck)) '40
                gSumPress = fnEvaluate(gRetardVal, gPrePress)
            Case 7
                nPrePress = 50
                gPrePress = fnPrePress(gEffPower, (nPrePress), (nTruck)) '50
                gSumPress = fnEvaluate(gRetardVal, gPrePress)
            Case 8
                nPrePress = 60
                gPrePress = fnPrePress(gEffPower, (nPrePress), (nTruck)) '60
                gSumPress = fnEvaluate(gRetardVal, gPrePress)
        End Select
        fnCountRet = gSumPress
    End Function
    ''' <summary>
    ''' Multiplies the two values and rounds the product to two decimals by formatting it and
    ''' converting the text back to Single. Example: 5.00 × 0.75 gives "03.75" and then 3.75. The
    ''' round trip goes through the current culture's number format.
    ''' </summary>
    Public Function fnEvaluate(ByVal sum As Single, ByVal factor As Single) As Single
        Dim fnResult As Single
        Dim gResult As Single
        Dim strFormat As String
        fnResult = sum * factor
        strFormat = "####00.00"
        gResult = Format(fnResult, strFormat)
        fnResult = gResult
        fnEvaluate = fnResult
    End Function
    ''' <summary>
    ''' Returns the pre-pressure ratio, rounded to two decimals, for an effective power. With P =
    ''' EFF_POW × 100, a vehicle gives (P - pre-pressure) / P and a trailer (P + pre-pressure) / P.
    ''' Example: power 1.6 and 20 kPa give 140 / 160 = 0.875 for a vehicle and 180 / 160 = 1.125 for
    ''' a trailer, both before rounding.
    ''' </summary>
    Public Function fnPrePress(ByVal EFF_POW As Single, ByVal nPrePress As Short, ByVal nTruck As Short) As Single
        Dim fnResult As Single
        Dim gResult As Single
        Dim strFormat As String
        Dim gPow_kPa As Single
        Dim gSub As Single
        gPow_kPa = EFF_POW * 100
        Select Case nTruck
            Case 1
                gSub = gPow_kPa - nPrePress
            Case 2
                gSub = gPow_kPa + nPrePress
            ' Any nTruck other than 1 or 2 shows an error and ends the application.
            Case Else
                Msg = globarrstrInfoTexts(191)
                MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                System.Windows.Forms.Cursor.Current = Cursors.Default
                End
        End Select
        fnResult = gSub / gPow_kPa
        strFormat = "####00.00"
        gResult = Format(fnResult, strFormat)
        fnResult = gResult
        fnPrePress = fnResult
    End Function
End Module
