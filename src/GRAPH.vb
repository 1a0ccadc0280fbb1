' Draws brake retardation curves on the graph form's panel and moves the user between the
' evaluation, graph and registration/print forms. subGraphClick fills the graph form's texts and
' pre-pressure lists, then subGraph picks a background image, draws the regulation corridor chosen
' by globnLaw, and plots the trailer curve (blue, dashed) and the vehicle curve (red, solid)
' through subFillGraph. The curve values come either from summary globals or from per-pre-pressure
' tables. The Continue and Exit handlers copy the chosen pre-pressures into shared globals,
' highlight them on the evaluation form, run check routines that leave text in Msg_Eval, and show
' the result. Option Strict Off is needed here: Object colors are passed as Color, and the
' formatted string from fnFixNoPoint turns back into a Single by implicit conversion.
Option Strict Off
Option Explicit On

Imports System.Globalization.NumberStyles
Imports VB = Microsoft.VisualBasic

Module GRAPH
	
	''' <summary>
	''' Every line on the graph goes through here. dashStyle codes 2, 3 and 4 select Dash, Dot and
	''' DashDot. Any other code, such as the 0 used for the corridor and the vehicle curve, leaves
	''' the pen solid. Coordinates are panel pixels and are already multiplied by fScalefactor by
	''' the callers.
	''' </summary>
	Private Sub DrawLine(ByVal col As System.Drawing.Color, ByVal dashStyle As Short, ByVal width As Short, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
		Dim myPen As New System.Drawing.Pen(col, width)
		
		If dashStyle = 2 Then
			myPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		ElseIf dashStyle = 3 Then 
			myPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
		ElseIf dashStyle = 4 Then 
			myPen.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
		End If
		
		
		' A fresh Graphics is taken from Panel1 for each line and disposed with the pen right
		' after, so no drawing object outlives the call.
		Dim g As System.Drawing.Graphics = frmGraph.DefInstance.Panel1.CreateGraphics()
		g.DrawLine(myPen, x1, y1, x2, y2)
		g.Dispose()
		myPen.Dispose()
		
	End Sub
	
	''' <summary>
	''' Copies the four table values for one vehicle pre-pressure into the ByRef outputs. Element 1
	''' goes to gRet_100, 2 to gRet_200, 3 to gRet_300 and 4 to gRet_450, so element 0 of each table
	''' is not read here. For example, nPrePress 20 sets gRet_300 = arrgRet_20(3). Values outside 5,
	''' 10, 20…60, including 0, leave the outputs untouched; subGraph handles 0 itself with the
	''' summary values.
	''' </summary>
	Public Sub subGetRetardValue(ByVal nPrePress As Short, ByRef gRet_100 As Single, ByRef gRet_200 As Single, ByRef gRet_300 As Single, ByRef gRet_450 As Single)
		
		Dim index As Short
		
		Select Case nPrePress
			
			Case 5
				index = 1
				' The loop and the inner Select together amount to four direct assignments in
				' index order; the same pattern repeats in every case below.
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_5(index)
						Case 2
							gRet_200 = arrgRet_5(index)
						Case 3
							gRet_300 = arrgRet_5(index)
						Case 4
							gRet_450 = arrgRet_5(index)
					End Select
				Next 
				
			Case 10
				index = 1
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_10(index)
						Case 2
							gRet_200 = arrgRet_10(index)
						Case 3
							gRet_300 = arrgRet_10(index)
						Case 4
							gRet_450 = arrgRet_10(index)
					End Select
				Next 
				
				
			Case 20
				index = 1
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_20(index)
						Case 2
							gRet_200 = arrgRet_20(index)
						Case 3
							gRet_300 = arrgRet_20(index)
						Case 4
							gRet_450 = arrgRet_20(index)
					End Select
				Next 
				
			Case 30
				index = 1
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_30(index)
						Case 2
							gRet_200 = arrgRet_30(index)
						Case 3
							gRet_300 = arrgRet_30(index)
						Case 4
							gRet_450 = arrgRet_30(index)
					End Select
				Next 
				
			Case 40
				index = 1
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_40(index)
						Case 2
							gRet_200 = arrgRet_40(index)
						Case 3
							gRet_300 = arrgRet_40(index)
						Case 4
							gRet_450 = arrgRet_40(index)
					End Select
				Next 
				
			Case 50
				index = 1
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_50(index)
						Case 2
							gRet_200 = arrgRet_50(index)
						Case 3
							gRet_300 = arrgRet_50(index)
						Case 4
							gRet_450 = arrgRet_50(index)
					End Select
				Next 
				
				
			Case 60
				index = 1
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_60(index)
						Case 2
							gRet_200 = arrgRet_60(index)
						Case 3
							gRet_300 = arrgRet_60(index)
						Case 4
							gRet_450 = arrgRet_60(index)
					End Select
				Next 
				
		End Select
		
	End Sub
	
	''' <summary>
	''' Trailer counterpart of subGetRetardValue, with the same index-to-output mapping, read from
	''' the _Tra tables. An unmatched pre-pressure likewise leaves the ByRef outputs as they were.
	''' </summary>
	Public Sub subGetRetardValueTra(ByVal nPrePress As Short, ByRef gRet_100 As Single, ByRef gRet_200 As Single, ByRef gRet_300 As Single, ByRef gRet_450 As Single)
		
		Dim index As Short
		
		Select Case nPrePress
			
			Case 5
				index = 1
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_5_Tra(index)
						Case 2
							gRet_200 = arrgRet_5_Tra(index)
						Case 3
							gRet_300 = arrgRet_5_Tra(index)
						Case 4
							gRet_450 = arrgRet_5_Tra(index)
					End Select
				Next 
				
			Case 10
				index = 1
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_10_Tra(index)
						Case 2
							gRet_200 = arrgRet_10_Tra(index)
						Case 3
							gRet_300 = arrgRet_10_Tra(index)
						Case 4
							gRet_450 = arrgRet_10_Tra(index)
					End Select
				Next 
				
				
			Case 20
				index = 1
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_20_Tra(index)
						Case 2
							gRet_200 = arrgRet_20_Tra(index)
						Case 3
							gRet_300 = arrgRet_20_Tra(index)
						Case 4
							gRet_450 = arrgRet_20_Tra(index)
					End Select
				Next 
				
			Case 30
				index = 1
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_30_Tra(index)
						Case 2
							gRet_200 = arrgRet_30_Tra(index)
						Case 3
							gRet_300 = arrgRet_30_Tra(index)
						Case 4
							gRet_450 = arrgRet_30_Tra(index)
					End Select
				Next 
				
			Case 40
				index = 1
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_40_Tra(index)
						Case 2
							gRet_200 = arrgRet_40_Tra(index)
						Case 3
							gRet_300 = arrgRet_40_Tra(index)
						Case 4
							gRet_450 = arrgRet_40_Tra(index)
					End Select
				Next 
				
			Case 50
				index = 1
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_50_Tra(index)
						Case 2
							gRet_200 = arrgRet_50_Tra(index)
						Case 3
							gRet_300 = arrgRet_50_Tra(index)
						Case 4
							gRet_450 = arrgRet_50_Tra(index)
					End Select
				Next 
				
			Case 60
				index = 1
				For index = 1 To 4
					Select Case index
						Case 1
							gRet_100 = arrgRet_60_Tra(index)
						Case 2
							gRet_200 = arrgRet_60_Tra(index)
						Case 3
							gRet_300 = arrgRet_60_Tra(index)
						Case 4
							gRet_450 = arrgRet_60_Tra(index)
					End Select
				Next 
				
		End Select
		
	End Sub
	
	'Continue Button to graph screen pressed
	Public Sub subGraph()
		
		Dim col As System.Drawing.Color
		Dim nPrePress As Short
		Dim nPrePress_Tra As Short
		Dim gRet_100 As Single
		Dim gRet_200 As Single
		Dim gRet_300 As Single
		Dim gRet_450 As Single
		
		' The graph form is shown and the other forms hidden before anything is drawn, because
		' DrawLine paints straight onto frmGraph's panel.
		frmBromSta.DefInstance.Hide()
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		
		'set ev. email brake pressure change info
		frmGraph.DefInstance.setPressureChangeEnabling()
		
		frmGraph.DefInstance.Show()
		frmEvaluate.DefInstance.Hide()
		
		Dim rm As New System.Resources.ResourceManager(GetType(frmGraph))
		
		' nScreen selects which resource bitmap fills the panel: 0, 1 or 2 give picGraph,
		' picGraph800600 and picGraph1024768. Any other value keeps the current background.
		Select Case nScreen
			
			Case 0
				frmGraph.DefInstance.Panel1.BackgroundImage = CType(rm.GetObject("picGraph.Image"), System.Drawing.Bitmap)
				
			Case 1
				frmGraph.DefInstance.Panel1.BackgroundImage = CType(rm.GetObject("picGraph800600.Image"), System.Drawing.Bitmap)
				
			Case 2
				frmGraph.DefInstance.Panel1.BackgroundImage = CType(rm.GetObject("picGraph1024768.Image"), System.Drawing.Bitmap)
				
		End Select
		
		' Lets pending messages, including the paint of the newly shown form and its background,
		' run first; lines drawn before that paint could be painted over.
		System.Windows.Forms.Application.DoEvents()
		
		col = System.Drawing.Color.Gray
		' The corridor is drawn solid, width 2, before the curves so that the curves lie on top of
		' it.
		subCorridor(0, 2)
		
		' Val returns 0 for empty or non-numeric text, so an empty selection falls into the
		' summary-value branch below.
		nPrePress_Tra = CShort(Val(frmGraph.DefInstance.lstPreNoTra.Text))
		
		col = System.Drawing.Color.Blue
		
		'k-kontroll
		If nPrePress_Tra = 0 Then
			gRet_100 = arrgSumRet_100_Tra
			gRet_200 = arrgSumRet_200_Tra
			gRet_300 = arrgSumRet_300_Tra
			gRet_450 = arrgSumRet_450_Tra
			
		Else
			subGetRetardValueTra(nPrePress_Tra, gRet_100, gRet_200, gRet_300, gRet_450)
			
		End If
		' Trailer curve: dash code 2, width 2.
		subFillGraph(gRet_100, gRet_200, gRet_300, gRet_450, col, 2, 2)
		
		' The same gRet_ variables are reused for the vehicle. They are overwritten on both
		' branches because every listed value matches a case.
		nPrePress = CShort(Val(frmGraph.DefInstance.lstPreNo.Text))
		
		col = System.Drawing.Color.Red
		
		'k-kontroll
		If nPrePress = 0 Then
			gRet_100 = arrgSumRet_100
			gRet_200 = arrgSumRet_200
			gRet_300 = arrgSumRet_300
			gRet_450 = arrgSumRet_450
			
		Else
			subGetRetardValue(nPrePress, gRet_100, gRet_200, gRet_300, gRet_450)
		End If
		' The vehicle curve is drawn last and solid, so where it coincides with the trailer curve
		' it covers it.
		subFillGraph(gRet_100, gRet_200, gRet_300, gRet_450, col, 0, 2)
		
	End Sub
	
	Public Sub subGraphClick()
		
		'Called by Button aktuell/ev. pressed
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		
		' Print and Exit are disabled while the graph is rebuilt, because the DoEvents inside
		' subGraph processes input and could otherwise run those handlers mid-draw.
		frmGraph.DefInstance.cmdPrint.Enabled = False
		frmGraph.DefInstance.cmdExit.Enabled = False
		
		'Clear corresponding listboxes from end of frmevaluate
		subClearListBox()
		
		'set texts for form
		subFillText_screen()
		
		' Must follow subFillText_screen: subGraph reads lstPreNo.Text and lstPreNoTra.Text, which
		' only have a selection after that routine refills and reselects the lists. subGraph also
		' restores the default cursor.
		subGraph()
		
		frmGraph.DefInstance.cmdPrint.Enabled = True
		frmGraph.DefInstance.cmdExit.Enabled = True
		
	End Sub
	
	''' <summary>
	''' Marks the chosen vehicle pre-pressure on the evaluation form by coloring its label one color
	''' and its list another, after subRemove_Color has reset the previous marking. A value outside
	''' 0, 5, 10, 20…60 leaves everything unmarked.
	''' </summary>
	Public Sub subHighLightPrePress(ByVal globnPrePress As Short)
		
		'First remove colors of the Graph's labels
		subRemove_Color()
		Select Case globnPrePress
			
			Case 0
				frmEvaluate.DefInstance.lblpr0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lst0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
			Case 5
				frmEvaluate.DefInstance.lblpr5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lst5.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
			Case 10
				frmEvaluate.DefInstance.lblpr10.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lst10.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
			Case 20
				frmEvaluate.DefInstance.lblpr20.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lst20.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
			Case 30
				frmEvaluate.DefInstance.lblpr30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lst30.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
			Case 40
				frmEvaluate.DefInstance.lblpr40.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lst40.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
			Case 50
				frmEvaluate.DefInstance.lblpr50.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lst50.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
			Case 60
				frmEvaluate.DefInstance.lblpr60.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lst60.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
		End Select
		
	End Sub
	
	
	''' <summary>
	''' The trailer side has a single label and list. Each case writes the pre-pressure into
	''' lblTraPress and colors it and lstTrail. Only case 0 also refills lstTrail here, via
	''' subFillListTra(0); for the other values the list content is left to subFillNewTra, which the
	''' Continue and Exit handlers call afterwards.
	''' </summary>
	Public Sub subHighLightPrePressTra(ByVal globnPrePress As Short)
		
		'First remove colors of the Graph's labels
		SubRemove_Color_Tra()
		Select Case globnPrePress
			
			Case 0
				frmEvaluate.DefInstance.lblTraPress.Text = CStr(0)
				
				subFillListTra(0)
				frmEvaluate.DefInstance.lblTraPress.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lstTrail.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
			Case 5
				
				frmEvaluate.DefInstance.lblTraPress.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lblTraPress.Text = CStr(5)
				frmEvaluate.DefInstance.lstTrail.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
			Case 10
				frmEvaluate.DefInstance.lblTraPress.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lblTraPress.Text = CStr(10)
				frmEvaluate.DefInstance.lstTrail.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
			Case 20
				
				frmEvaluate.DefInstance.lblTraPress.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lblTraPress.Text = CStr(20)
				frmEvaluate.DefInstance.lstTrail.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
			Case 30
				frmEvaluate.DefInstance.lblTraPress.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lblTraPress.Text = CStr(30)
				frmEvaluate.DefInstance.lstTrail.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
			Case 40
				
				frmEvaluate.DefInstance.lblTraPress.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lblTraPress.Text = CStr(40)
				frmEvaluate.DefInstance.lstTrail.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
				
			Case 50
				frmEvaluate.DefInstance.lblTraPress.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lblTraPress.Text = CStr(50)
				frmEvaluate.DefInstance.lstTrail.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
				
			Case 60
				frmEvaluate.DefInstance.lblTraPress.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				frmEvaluate.DefInstance.lblTraPress.Text = CStr(60)
				frmEvaluate.DefInstance.lstTrail.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
				
		End Select
		
	End Sub
	
	
	''' <summary>
	''' Opens the registration/description form in place of the graph. The two fill routines run in
	''' this order because subFillText_RegDescr2 overwrites several of the same controls (lblInfo,
	''' lblRegNo, lblRegNoTra, tbRegNo, tbRegNoTra), so its values are the ones shown.
	''' </summary>
	Public Sub subPrintGraph_Click()
		
		'Press Print button graph screen
		'set texts for form and fill in form
		subFillText_RegDescr(globstrRegNo, globstrRegNo_Tra, globstrDescr_Veh, globstrDescr_Tra)
		
		subFillText_RegDescr2()
		
		frmRegDescr.DefInstance.Show()
		
		frmGraph.DefInstance.Hide()
		
	End Sub
	
	
	Public Sub subUpdate_Graph()
		
		Dim i As Short
		
		' Requires a selection in lstAdjPress: with SelectedIndex -1 the item lookup on the next
		' line throws.
		i = frmEvaluate.DefInstance.lstAdjPress.SelectedIndex
		globn_Select_AdjPress = CShort(Val(frmEvaluate.DefInstance.lstAdjPress.Items.Item(i).ToString))
		
	End Sub
	
	''' <summary>
	''' Rounds to two decimals by formatting and converting back. For example, 12.3456 becomes
	''' "12.35", and the implicit string-to-Single conversion under Option Strict Off returns 12.35.
	''' The format has no grouping separator, so large values convert back without stray separators.
	''' The ByRef argument is not changed.
	''' </summary>
	Public Function fnFixNoPoint(ByRef gSum As Single) As Single
		
		Dim strFormat As String
		strFormat = "#####0.00"
		fnFixNoPoint = VB.Format(gSum, strFormat)
		
	End Function
	
	Public Sub subContinue_Click_Graph()
		
		'Called by the Continue button i graph form.
		
		Dim nSel_AdjPress As Short
		Dim nSel As Short
		
		'Get choosen vehicle prepress and initial velocity
		nSel = frmGraph.DefInstance.lstPreNo.SelectedIndex
		
		' The index and value are stored separately. The index lets subFillText_screen restore the
		' same list selection on the next visit; the value drives the checks and the highlighting.
		globnPrePressIndex = nSel
		globnPrePress = CShort(Val(frmGraph.DefInstance.lstPreNo.Items.Item(nSel).ToString))
		
		subHighLightPrePress(globnPrePress)
		
		'Get choosen tra-prepress and initial velocity
		nSel = frmGraph.DefInstance.lstPreNoTra.SelectedIndex
		globnPrePressIndexTra = nSel
		globnPrePressTra = CShort(Val(frmGraph.DefInstance.lstPreNoTra.Items.Item(nSel).ToString))
		subHighLightPrePressTra(globnPrePressTra)
		
		' Unlike the pre-pressure lists this uses CShort directly rather than Val, so the selected
		' adjusted-pressure item must be numeric text, and a missing selection (index -1) throws.
		nSel_AdjPress = CShort(Trim(frmEvaluate.DefInstance.lstAdjPress.Items.Item(frmEvaluate.DefInstance.lstAdjPress.SelectedIndex).ToString))
		
		Dim nSel2_AdjPress As Short
		' The check routines below run once with the fixed value 450 and once with the user's
		' adjusted pressure.
		nSel2_AdjPress = 450
		
		' Both the label and Msg_Eval are cleared so that whatever the check routines leave in
		' Msg_Eval belongs to this run only.
		frmEvaluate.DefInstance.lblMessage1.Text = ""
		Msg_Eval = ""
		
		'First check dependency between veh press in relation to veh 0-50 and vehicle 0-100 (nAdjPress) changes
		'This one works ok and should also alone come up with the message
		
		'First check check vehicle dependencies and driving negligence !!!
		
		subCheck_listval_Veh(globnPrePress, nSel2_AdjPress)
		'only to get ev messages
		
		subCheck_listval_Veh(globnPrePress, nSel_AdjPress)
		
		' The trailer list is refilled for the chosen trailer pre-pressure before the trailer
		' checks run against it.
		subFillNewTra(globnPrePressTra)
		
		
		subCheck_listval_Tra(nSel_AdjPress, globnPrePressTra)
		
		subCheck_listval_Tra(nSel2_AdjPress, globnPrePressTra)
		
		subCheck_Diff(nSel_AdjPress, globnPrePress)
		
		
		frmEvaluate.DefInstance.lblMessage1.Text = ""
		' When both Msg_Eval and Msg_Eval_Help are empty, the label holds just vbLf, whose length
		' is 1. That is why the test below uses <= 1 rather than = 0.
		frmEvaluate.DefInstance.lblMessage1.Text = (Msg_Eval & vbLf) & Msg_Eval_Help
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		
		' Trim strips only spaces, so the lone line feed survives and counts as length 1. In that
		' case a default message is built from info texts 255 and 63 plus 42, 43, 44 or 45 for an
		' adjusted pressure of 100, 200, 300 or 450. This branch sets only Msg_Eval; the label is
		' not rewritten here.
		If Len(Trim(frmEvaluate.DefInstance.lblMessage1.Text)) <= 1 Then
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
		End If
		Msg_Save_Eval = Msg_Eval
		
        ' If either nHighestNumber or nHighestNum_Tra is 0, both the current and the saved message
        ' are discarded, whatever the checks produced.
        If nHighestNumber = 0 Or nHighestNum_Tra = 0 Then
            Msg_Eval = ""
            Msg_Save_Eval = ""
        End If


    End Sub
	
	Public Sub subContRegDescr_Click(ByVal sRegVeh As String, ByVal sRegTra As String, ByVal sDescrVeh As String, ByVal sDescrTra As String)
		
		'Called by the print button RegDescr screen
		
		Dim nSel As Short
		
        ' Each of the three lists read here needs a selection; a SelectedIndex of -1 makes the
        ' Items lookup throw.
        nSel = frmGraph.DefInstance.lstLawDem.SelectedIndex
		
		Dim nLawDem As String
		' The law text is uppercased and the vehicle pre-pressure is passed as its raw list text,
		' while the trailer pre-pressure is stored as a number in globnPrePressTra.
		nLawDem = UCase(Trim(frmGraph.DefInstance.lstLawDem.Items.Item(nSel).ToString))
		
		nSel = frmGraph.DefInstance.lstPreNo.SelectedIndex
		Dim strPreNo As String
		strPreNo = frmGraph.DefInstance.lstPreNo.Items.Item(nSel).ToString
		
		nSel = frmGraph.DefInstance.lstPreNoTra.SelectedIndex
		globnPrePressTra = CShort(Val(frmGraph.DefInstance.lstPreNoTra.Items.Item(nSel).ToString))
		
		' The globals are refreshed from the arguments before printing, so later screens see what
		' was just entered.
		globstrRegNo = sRegVeh
		globstrRegNo_Tra = sRegTra
		globstrDescr_Veh = sDescrVeh
		globstrDescr_Tra = sDescrTra
		
		Dim srvClass As clsPrint
		
		srvClass = New clsPrint
		' The print class receives the same values that were just stored in the globals.
		Call srvClass.PrintMain_Graph(globstrRegNo, globstrDescr_Veh, globstrRegNo_Tra, globstrDescr_Tra, nLawDem, strPreNo)
		
	End Sub
	
	''' <summary>
	''' globnLaw chooses the corridor: 1 subCorrSwed, 2 subCorrVeh_Tra_EU, 3 subCorrVeh_EU. Any
	''' other value draws no corridor; subFillText_screen ends the program for such a value before
	''' subGraph reaches here.
	''' </summary>
	Public Sub subCorridor(ByVal dashStyle As Short, ByVal lineWidth As Short)
		
		'print out the corridor in graph screen
		Select Case globnLaw
			
			Case 1
				
				subCorrSwed(dashStyle, lineWidth)
			Case 2
				
				subCorrVeh_Tra_EU(dashStyle, lineWidth)
			Case 3
				
				subCorrVeh_EU(dashStyle, lineWidth)
			Case Else
				
				
		End Select
		
	End Sub
	
	Public Sub subCorrSwed(ByVal dashStyle As Short, ByVal lineWidth As Short)
		
		'total swedish regulation for both vehicle and trailer except PSI part
        frmGraph.DefInstance.lblHeader.Text = globarrstrInfoTexts(74)

        Dim colDrawColor As Object

        colDrawColor = System.Drawing.Color.Gray

        Dim tmpColor As Object
        tmpColor = colDrawColor
        ' Each corridor is built from two-segment polylines in base pixel units scaled by
        ' fScalefactor, on the axis used by subFillGraph (y = 264 - 4 × value). The point (198,
        ' 84) therefore sits at the height of a curve value of (264 - 84) / 4 = 45. tmpColor is an
        ' Object and is converted to Color on each call.
        DrawLine(tmpColor, dashStyle, lineWidth, 46 * fScalefactor, 264 * fScalefactor, 198 * fScalefactor, 84 * fScalefactor) '300 33
        tmpColor = colDrawColor
        DrawLine(tmpColor, dashStyle, lineWidth, 198 * fScalefactor, 84 * fScalefactor, 248 * fScalefactor, 24 * fScalefactor) '276 3
        tmpColor = colDrawColor
        DrawLine(tmpColor, dashStyle, lineWidth, 78 * fScalefactor, 264 * fScalefactor, 238 * fScalefactor, 84 * fScalefactor) '400 33
        tmpColor = colDrawColor
        DrawLine(tmpColor, dashStyle, lineWidth, 238 * fScalefactor, 84 * fScalefactor, 278 * fScalefactor, 36 * fScalefactor) '378 9

    End Sub
	
	Public Sub subCorrVeh_EU(ByVal dashStyle As Short, ByVal lineWidth As Short)

        'EU regulation for vehicles
        frmGraph.DefInstance.lblHeader.Text = globarrstrInfoTexts(72)

        Dim colDrawColor As System.Drawing.Color

        colDrawColor = System.Drawing.Color.Gray

        ' Solid Color variable here, so no Object conversion is involved. The gray pair bounds one
        ' corridor; both lines start on the zero line (y 264), at x 46 and x 78.
        DrawLine(colDrawColor, dashStyle, lineWidth, 46 * fScalefactor, 264 * fScalefactor, 218 * fScalefactor, 39 * fScalefactor)
        DrawLine(colDrawColor, dashStyle, lineWidth, 218 * fScalefactor, 39 * fScalefactor, 228 * fScalefactor, 24 * fScalefactor)
        DrawLine(colDrawColor, dashStyle, lineWidth, 78 * fScalefactor, 264 * fScalefactor, 218 * fScalefactor, 124 * fScalefactor) ' 50 28  90 71
        DrawLine(colDrawColor, dashStyle, lineWidth, 218 * fScalefactor, 124 * fScalefactor, 278 * fScalefactor, 84 * fScalefactor) '90 71  124 47

        ' This sets the ForeColor of picGraph, not of Panel1, so it does not change the colors
        ' DrawLine uses.
        frmGraph.DefInstance.picGraph.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(9))

        ' A second, light-blue corridor is drawn inside the gray one, using the same dash style
        ' and width.
        colDrawColor = System.Drawing.Color.LightBlue
        DrawLine(colDrawColor, dashStyle, lineWidth, 46 * fScalefactor, 264 * fScalefactor, 218 * fScalefactor, 104 * fScalefactor) ' 50 44 90 68
        DrawLine(colDrawColor, dashStyle, lineWidth, 218 * fScalefactor, 104 * fScalefactor, 278 * fScalefactor, 54 * fScalefactor) '   90 68 124 49


        DrawLine(colDrawColor, dashStyle, lineWidth, 78 * fScalefactor, 264 * fScalefactor, 218 * fScalefactor, 140 * fScalefactor) '78 90, 133 110
        DrawLine(colDrawColor, dashStyle, lineWidth, 218 * fScalefactor, 140 * fScalefactor, 278 * fScalefactor, 118 * fScalefactor) ' 133 110 140 99

    End Sub
	
	Public Sub subCorrVeh_Tra_EU(ByVal dashStyle As Short, ByVal lineWidth As Short)

        'First subroutine
        'EU regulation for vehicles and trailers

        frmGraph.DefInstance.lblHeader.Text = globarrstrInfoTexts(71)

        Dim colDrawColor As Object

        colDrawColor = System.Drawing.Color.Gray

        Dim tmpColor As Object

        tmpColor = colDrawColor
        ' At x 218, the column subFillGraph uses for the 450 value, this corridor spans y 74 to
        ' 124, which means curve values 47.5 down to 35 on the same axis.
        DrawLine(tmpColor, dashStyle, lineWidth, 46 * fScalefactor, 264 * fScalefactor, 218 * fScalefactor, 74 * fScalefactor) '   50 35  90 51
        tmpColor = colDrawColor
        DrawLine(tmpColor, dashStyle, lineWidth, 218 * fScalefactor, 74 * fScalefactor, 278 * fScalefactor, 8 * fScalefactor) '   90 51  124 5
        tmpColor = colDrawColor
        DrawLine(tmpColor, dashStyle, lineWidth, 78 * fScalefactor, 264 * fScalefactor, 218 * fScalefactor, 124 * fScalefactor) '   50 28  90 71
        tmpColor = colDrawColor
        DrawLine(tmpColor, dashStyle, lineWidth, 218 * fScalefactor, 124 * fScalefactor, 278 * fScalefactor, 79 * fScalefactor) '   90 71  124 27

    End Sub
	
	Public Sub subExit_Click_Graph()
		
		'Called by the Exit button in graph form
		
		Dim nSel As Short
		Dim nSel_AdjPress As Short
		Dim nSel2_AdjPress As Short
		
		'Get choosen prepress and initial velocity
		nSel = frmGraph.DefInstance.lstPreNo.SelectedIndex
		globnPrePressIndex = nSel
		globnPrePress = CShort(Val(frmGraph.DefInstance.lstPreNo.Items.Item(nSel).ToString))
		subHighLightPrePress(globnPrePress)
		
		nSel = frmGraph.DefInstance.lstPreNoTra.SelectedIndex
		globnPrePressIndexTra = nSel
		globnPrePressTra = CShort(Val(frmGraph.DefInstance.lstPreNoTra.Items.Item(nSel).ToString))
		subHighLightPrePressTra(globnPrePressTra)
		
		
		' Unlike Continue, Exit does not read lstAdjPress; the checks always use 200 and 450.
		nSel_AdjPress = 200
		
		nSel2_AdjPress = 450
		
		frmEvaluate.DefInstance.lblMessage1.Text = ""
		Msg_Eval = ""
		
		'First check dependency between veh press in relation to veh 0-50 and vehicle 0-100 (nAdjPress) changes
		'This one works ok and should also alone come up with the message
		
		'First check check driving negligence !!!
		
		subCheck_listval_Veh(globnPrePress, nSel2_AdjPress)
		'only to get ev messages
		
		subCheck_listval_Veh(globnPrePress, nSel_AdjPress)
		
		
		subFillNewTra(globnPrePressTra)
		
		
		'same as above at least at initial stage
		
		subCheck_listval_Tra(nSel_AdjPress, globnPrePressTra)
		
		subCheck_listval_Tra(nSel2_AdjPress, globnPrePressTra)
		
		subCheck_Diff(nSel_AdjPress, globnPrePress)
		
		
		frmEvaluate.DefInstance.lblMessage1.Text = ""
		frmEvaluate.DefInstance.lblMessage1.Text = (Msg_Eval & vbLf) & Msg_Eval_Help
		
		' Index 1, and the lblPow200 highlight below, match the fixed 200 used for the checks,
		' assuming 200 is the second item of lstAdjPress.
		frmEvaluate.DefInstance.lstAdjPress.SelectedIndex = 1
		
		frmEvaluate.DefInstance.lblPow100.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
		frmEvaluate.DefInstance.lblPow200.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
		frmEvaluate.DefInstance.lblPow300.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		
		' Same vbLf length test as in Continue, but here the default message always uses text 43,
		' the one Continue uses for 200. It is also written to the label. Exit does not apply the
		' nHighestNumber clearing that Continue does.
		If Len(Trim(frmEvaluate.DefInstance.lblMessage1.Text)) <= 1 Then
            Msg_Eval = globarrstrInfoTexts(255) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(43) & ")."
			frmEvaluate.DefInstance.lblMessage1.Text = Msg_Eval
		End If
		
		
		frmEvaluate.DefInstance.Show()
		frmGraph.DefInstance.Hide()
		
	End Sub
	
	''' <summary>
	''' Plots one curve as three joined segments through x = 78, 118, 158 and 218 for the 100, 200,
	''' 300 and 450 values. Each value is rounded to two decimals, then to a whole number by CShort,
	''' which rounds halves to even. The height is y = 264 - 4 × value. For example, 12.5 gives i =
	''' 12 and y = 216, while 13.5 gives 14 and y = 208. Values above 66 give a negative y (above
	''' the panel), and negative values fall below the zero line.
	''' </summary>
	Public Sub subFillGraph(ByVal gRet_100 As Single, ByRef gRet_200 As Single, ByRef gRet_300 As Single, ByRef gRet_450 As Single, ByRef colDrawColor As System.Drawing.Color, ByVal dashStyle As Short, ByVal lineWidth As Short)
		
		Dim i As Short
		Dim ystart, yEnd, xStart, xend As Single
		
		
		i = CShort(fnFixNoPoint(gRet_100))
		
		'draw first line from 0 - 100 in graph
		xStart = 78
		ystart = 264 - 4 * i
		
		i = CShort(fnFixNoPoint(gRet_200))
		
		xend = 118
		yEnd = 264 - 4 * i
		
		DrawLine(colDrawColor, dashStyle, lineWidth, xStart * fScalefactor, ystart * fScalefactor, xend * fScalefactor, yEnd * fScalefactor)
		
		
		' Each segment starts where the previous one ended, so the three lines form one continuous
		' polyline.
		xStart = xend
		ystart = yEnd
		i = CShort(fnFixNoPoint(gRet_300))
		
		xend = 158
		yEnd = 264 - 4 * i
		DrawLine(colDrawColor, dashStyle, lineWidth, xStart * fScalefactor, ystart * fScalefactor, xend * fScalefactor, yEnd * fScalefactor)
		
		xStart = xend
		ystart = yEnd
		i = CShort(fnFixNoPoint(gRet_450))
		
		xend = 218
		yEnd = 264 - 4 * i
		DrawLine(colDrawColor, dashStyle, lineWidth, xStart * fScalefactor, ystart * fScalefactor, xend * fScalefactor, yEnd * fScalefactor)
		
	End Sub
	
	''' <summary>
	''' Copies the registration numbers and descriptions into the text boxes and sets the form's
	''' captions from the info texts. A Nothing argument compares equal to "" in VB, so it takes the
	''' Else branch and the box gets an empty string.
	''' </summary>
	Public Sub subFillText_RegDescr(ByRef sRegNrVeh As String, ByRef sRegNrTra As String, ByRef sDescrVeh As String, ByRef sDescrTra As String)
		
		If sRegNrVeh <> "" Then
			frmRegDescr.DefInstance.tbRegNo.Text = sRegNrVeh
		Else
			frmRegDescr.DefInstance.tbRegNo.Text = ""
		End If
		
		If sDescrVeh <> "" Then
			frmRegDescr.DefInstance.tbDescrip.Text = sDescrVeh
		Else
			frmRegDescr.DefInstance.tbDescrip.Text = ""
		End If
		
		If sRegNrTra <> "" Then
			frmRegDescr.DefInstance.tbRegNoTra.Text = sRegNrTra
		Else
			frmRegDescr.DefInstance.tbRegNoTra.Text = ""
		End If
		
		If sDescrTra <> "" Then
			frmRegDescr.DefInstance.tbDescripTra.Text = sDescrTra
		Else
			frmRegDescr.DefInstance.tbDescripTra.Text = ""
		End If
		
		frmRegDescr.DefInstance.lblHeader.Text = globarrstrInfoTexts(132)
		
		frmRegDescr.DefInstance.fraMessage1.Text = globarrstrInfoTexts(205) & "/" & globarrstrInfoTexts(2)
		
		frmRegDescr.DefInstance.lblRegNo.Text = globarrstrInfoTexts(105)
		
		frmRegDescr.DefInstance.lblDescrip.Text = globarrstrInfoTexts(108)
		
		frmRegDescr.DefInstance.fraMessage2.Text = globarrstrInfoTexts(205) & "/" & globarrstrInfoTexts(3)
		
		frmRegDescr.DefInstance.lblRegNoTra.Text = globarrstrInfoTexts(105)
		
		frmRegDescr.DefInstance.lblDescripTra.Text = globarrstrInfoTexts(108)
		
		frmRegDescr.DefInstance.lblInfo.Text = globarrstrInfoTexts(107)
		frmRegDescr.DefInstance.cmdContinue.Text = globarrstrInfoTexts(17)
		frmRegDescr.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)
		
	End Sub
	
	Public Sub subFillText_RegDescr2()
		
		' CStr(Today) formats the date in the current culture's short date form.
		frmRegDescr.DefInstance.tbDate.Text = CStr(Today)
		
		' The registration boxes are reset from the globals, replacing whatever
		' subFillText_RegDescr put there.
		frmRegDescr.DefInstance.tbRegNo.Text = globstrRegNo
		frmRegDescr.DefInstance.tbRegNoTra.Text = globstrRegNo_Tra
		
		frmRegDescr.DefInstance.lblInfo.Text = globarrstrInfoTexts(124)
		
		frmRegDescr.DefInstance.lblDate.Text = globarrstrInfoTexts(114)
		frmRegDescr.DefInstance.lblDistrict.Text = globarrstrInfoTexts(125)
		frmRegDescr.DefInstance.lblCustomer.Text = globarrstrInfoTexts(126)
		frmRegDescr.DefInstance.lblIssuer.Text = globarrstrInfoTexts(127)
		
		frmRegDescr.DefInstance.lblRegNo.Text = UCase(globarrstrInfoTexts(105))
		frmRegDescr.DefInstance.lblChassino.Text = globarrstrInfoTexts(128)
		
		frmRegDescr.DefInstance.lblRegNoTra.Text = UCase(globarrstrInfoTexts(105))
		frmRegDescr.DefInstance.lblChassinoTra.Text = globarrstrInfoTexts(128)
		
		frmRegDescr.DefInstance.chkLKV.Text = globarrstrInfoTexts(129)
		frmRegDescr.DefInstance.chkLKVTra.Text = globarrstrInfoTexts(129)
		frmRegDescr.DefInstance.chkRvent.Text = globarrstrInfoTexts(130)
		frmRegDescr.DefInstance.chkPilot.Text = globarrstrInfoTexts(131)
		
		
		frmRegDescr.DefInstance.frVehicle.Text = globarrstrInfoTexts(2)
		frmRegDescr.DefInstance.frTrailer.Text = globarrstrInfoTexts(3)
		
	End Sub
	
	''' <summary>
	''' Sets the graph form's captions and rebuilds its lists. Both pre-pressure lists get the same
	''' eight values, 0, 5, 10, 20, 30, 40, 50, 60, in that order, so a stored index maps to the
	''' same value in either list (index 3 is "20"). The nonzero values are exactly the cases of
	''' subGetRetardValue and subGetRetardValueTra.
	''' </summary>
	Public Sub subFillText_screen()
		
		Dim i As Short
		Dim strtmp As String

        frmGraph.DefInstance.cmdPrint.Text = globarrstrInfoTexts(61)
        frmGraph.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)
        frmGraph.DefInstance.lblHeader.Text = globarrstrInfoTexts(69)

        frmGraph.DefInstance.lblPrePress.Text = globarrstrInfoTexts(58)
		
		frmGraph.DefInstance.lblPrePressTra.Text = globarrstrInfoTexts(58)
		frmGraph.DefInstance.fraCorr.Text = UCase(globarrstrInfoTexts(73))
		
		frmGraph.DefInstance.fraVehicle.Text = globarrstrInfoTexts(2)
		frmGraph.DefInstance.fraTrailer.Text = globarrstrInfoTexts(3)
		
		frmGraph.DefInstance.lstPreNo.Items.Clear()
		frmGraph.DefInstance.lstPreNoTra.Items.Clear()
		For i = 1 To 8
			Select Case i
				
				Case 1
					strtmp = "0"
					frmGraph.DefInstance.lstPreNo.Items.Add((strtmp))
					frmGraph.DefInstance.lstPreNoTra.Items.Add((strtmp))
				Case 2
					strtmp = "5"
					frmGraph.DefInstance.lstPreNo.Items.Add((strtmp))
					frmGraph.DefInstance.lstPreNoTra.Items.Add((strtmp))
				Case 3
					strtmp = "10"
					frmGraph.DefInstance.lstPreNo.Items.Add((strtmp))
					frmGraph.DefInstance.lstPreNoTra.Items.Add((strtmp))
				Case 4
					strtmp = "20"
					frmGraph.DefInstance.lstPreNo.Items.Add((strtmp))
					frmGraph.DefInstance.lstPreNoTra.Items.Add((strtmp))
				Case 5
					strtmp = "30"
					frmGraph.DefInstance.lstPreNo.Items.Add((strtmp))
					frmGraph.DefInstance.lstPreNoTra.Items.Add((strtmp))
				Case 6
					strtmp = "40"
					frmGraph.DefInstance.lstPreNo.Items.Add((strtmp))
					frmGraph.DefInstance.lstPreNoTra.Items.Add((strtmp))
				Case 7
					strtmp = "50"
					frmGraph.DefInstance.lstPreNo.Items.Add((strtmp))
					frmGraph.DefInstance.lstPreNoTra.Items.Add((strtmp))
				Case 8
					strtmp = "60"
					frmGraph.DefInstance.lstPreNo.Items.Add((strtmp))
					frmGraph.DefInstance.lstPreNoTra.Items.Add((strtmp))
			End Select
		Next 
		
		frmGraph.DefInstance.lstLawDem.Items.Clear()
		' lstLawDem gets texts 74, 71 and 72 in that order, so globnLaw 1, 2, 3 select indexes 0,
		' 1, 2. These are the same texts the corridor routines write into lblHeader.
		For i = 0 To 2
			Select Case i
				Case 0
                    frmGraph.DefInstance.lstLawDem.Items.Add((globarrstrInfoTexts(74)))
				Case 1
                    frmGraph.DefInstance.lstLawDem.Items.Add((globarrstrInfoTexts(71)))
				Case 2
                    frmGraph.DefInstance.lstLawDem.Items.Add((globarrstrInfoTexts(72)))
			End Select
		Next 
		
		Select Case globnLaw
			
			Case 1
				frmGraph.DefInstance.lstLawDem.SetSelected(0, True)
			Case 2
				frmGraph.DefInstance.lstLawDem.SetSelected(1, True)
			Case 3
				frmGraph.DefInstance.lstLawDem.SetSelected(2, True)
			' An unknown globnLaw shows an error and End terminates the whole application at once,
			' so no later graph code runs with an undefined law.
			Case Else
				Msg = globarrstrInfoTexts(189)
				System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
				End
		End Select
		
		' The lists were just cleared, so SelectedIndex is -1 and the ElseIf always selects item 0
		' when no stored index above 0 exists. A stored index of 0 ends up selecting item 0 too.
		' This guarantees a selection for subGraph and the Continue and Exit handlers.
		If globnPrePressIndex > 0 Then
			frmGraph.DefInstance.lstPreNo.SetSelected(globnPrePressIndex, True)
		ElseIf frmGraph.DefInstance.lstPreNo.SelectedIndex <= 0 Then 
			frmGraph.DefInstance.lstPreNo.SetSelected(0, True)
		End If
		
		If globnPrePressIndexTra > 0 Then
			frmGraph.DefInstance.lstPreNoTra.SetSelected(globnPrePressIndexTra, True)
		ElseIf frmGraph.DefInstance.lstPreNoTra.SelectedIndex <= 0 Then 
			frmGraph.DefInstance.lstPreNoTra.SetSelected(0, True)
		End If
		
	End Sub
	
End Module
