' Reads brake-calculation lookup tables through module-level DAO recordsets and copies rows into
' global variables, global arrays or form list boxes. Law-limit lookups do an indexed Seek on a
' four-part key that ends with the trimmed globstrISO939; a failed seek closes the table, shows a
' message and ends the program. The trailer-brake functions scan tb_Trailer_Brake from its current
' record to EOF without rewinding, so a second call without repositioning finds no rows. The file
' and tyre loaders rewind their recordsets and pass each row to an add routine chosen by the nFORM
' code.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module DBACCESS
	
	
	
	''' <summary>
	''' Returns law_top_value and writes law_bottom_value back to the caller through the ByRef
	''' iMinValue.
	''' </summary>
	Public Function fnGetLawLimVal(ByRef iLawLimId As Short, ByRef iIdVeh As Short, ByRef iPress_kPa As Short, ByRef iMinValue As Short) As Short
		
		tb_Law_Limit.Index = "Primarykey"
		' The key values must follow the Primarykey field order: law id, vehicle id, pressure,
		' standard code.
		tb_Law_Limit.Seek("=", iLawLimId, iIdVeh, iPress_kPa, Trim(globstrISO939))
		
		If tb_Law_Limit.NoMatch = False Then
			fnGetLawLimVal = tb_Law_Limit.Fields("law_top_value").Value
			iMinValue = tb_Law_Limit.Fields("law_bottom_value").Value
		Else
			' A missing key never returns to the caller: the table is closed, the cursor is reset
			' to default before the message, and End terminates the application.
			Call TBCloseLaw_limit()
			Cursor.Current = System.Windows.Forms.Cursors.Default
			Msg = globarrstrInfoTexts(175) & " Law-limit"
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
			End
		End If
	End Function
	
	Public Function fnGetTB_Driver_AxleNO() As Boolean
		
		' Each call opens a new table-type recordset into tb_Vehicle_Driver. Seek works only on
		' table-type recordsets with an index set.
		tb_Vehicle_Driver = db_Brake.OpenRecordset("Vehicle_Driver", DAO.RecordsetTypeEnum.dbOpenTable)
		tb_Vehicle_Driver.Index = "PrimaryKey"
		tb_Vehicle_Driver.Seek("=", globstrVehicle_Driver)
		
		If tb_Vehicle_Driver.NoMatch = False Then
			' On no match globnDriver_AxleNo keeps its previous value and only the False result
			' signals the miss.
			globnDriver_AxleNo = tb_Vehicle_Driver.Fields("axle_tot").Value
			fnGetTB_Driver_AxleNO = True
		Else
			fnGetTB_Driver_AxleNO = False
		End If
	End Function
	
	Public Function fnGetTB_Files(ByVal nFORM As Short) As Boolean
		Dim strDescr As String
		Dim strFileName As String
		
		' An empty table skips the loop and still returns True, even for an unknown nFORM.
		If tb_Files.EOF = False Then
			tb_Files.MoveFirst()
			Do Until tb_Files.EOF = True
				' A Null description becomes an empty string so the UCase/Trim call gets a value.
				If IsDBNull(tb_Files.Fields("description").Value) = True Then
					strDescr = ""
				Else
					strDescr = UCase(Trim(tb_Files.Fields("description").Value))
				End If
				strFileName = UCase(Trim(tb_Files.Fields("filename").Value))
				' Code 5 adds to the file list and code 6 to the tab variant. Any other code
				' reports an error on the first row and returns False, leaving the recordset on
				' that row.
				Select Case nFORM
					Case 5
						Call subAddMulti_Files(strDescr, strFileName)
					Case 6
						Call subAddMulti_FilesTab(strDescr, strFileName)
					Case Else
						' Err.Number and nFORM are joined with no separator, so error 0 with form
						' 9 reads "Errno 09".
						Msg = globarrstrInfoTexts(174) & " Errno " & Err.Number & nFORM
						MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
						Return (False)
				End Select
				tb_Files.MoveNext()
			Loop 
		End If
		fnGetTB_Files = True
	End Function
	
	''' <summary>
	''' Returns True only when gSumRet lies inside the inclusive bottom..top range for globnLaw,
	''' nID_vagn and nPress_kPa. With bottom 10 and top 20, a value of 15 gives True and 25 gives
	''' False plus a message in Msg_Eval.
	''' </summary>
	Public Function fnGetTb_Law_Limit(ByVal nPress_kPa As Short, ByVal gSumRet As Single, ByVal nID_vagn As Short) As Boolean
		
		tb_Law_Limit.Index = "Primarykey"
		tb_Law_Limit.Seek("=", globnLaw, nID_vagn, nPress_kPa, Trim(globstrISO939))
		If tb_Law_Limit.NoMatch = False Then
			If gSumRet <= tb_Law_Limit.Fields("law_top_value").Value Then
				If gSumRet >= tb_Law_Limit.Fields("law_bottom_value").Value Then
					fnGetTb_Law_Limit = True
					If Msg_Eval <> "" Then
					Else
						Msg_Eval = ""
					End If
				Else
					fnGetTb_Law_Limit = False
					' The message follows the pressure selected in frmEvaluate's lstAdjPress, not
					' nPress_kPa. 100, 200, 300 and 450 pick texts 42 to 45, and any other value
					' leaves Msg_Eval unchanged. CShort throws if the list text is not numeric.
					Select Case CShort(Trim(frmEvaluate.DefInstance.lstAdjPress.Text))
						Case 100
							Msg_Eval = globarrstrInfoTexts(256) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(42) & ")."
						Case 200
							Msg_Eval = globarrstrInfoTexts(256) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(43) & ")."
						Case 300
							Msg_Eval = globarrstrInfoTexts(256) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(44) & ")."
						Case 450
							Msg_Eval = globarrstrInfoTexts(256) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(45) & ")."
					End Select
					Call subRemove_lstColor()
					' Only the below-bottom branch calls DoEvents after clearing list colours,
					' which lets the form repaint before returning.
					System.Windows.Forms.Application.DoEvents()
				End If
			Else
				fnGetTb_Law_Limit = False
				Select Case CShort(Trim(frmEvaluate.DefInstance.lstAdjPress.Text))
					Case 100
						Msg_Eval = globarrstrInfoTexts(256) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(42) & ")."
					Case 200
						Msg_Eval = globarrstrInfoTexts(256) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(43) & ")."
					Case 300
						Msg_Eval = globarrstrInfoTexts(256) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(44) & ")."
					Case 450
						Msg_Eval = globarrstrInfoTexts(256) & " (" & globarrstrInfoTexts(63) & " " & globarrstrInfoTexts(45) & ")."
				End Select
				Call subRemove_lstColor()
			End If
		Else
			Call TBCloseLaw_limit()
			Cursor.Current = System.Windows.Forms.Cursors.Default
			Msg = globarrstrInfoTexts(175) & " Law-limit"
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
			End
		End If
	End Function
	
	''' <summary>
	''' The result mirrors the bEveryThingsOK flag that subGetInfoTexts leaves behind, where zero
	''' means failure.
	''' </summary>
	Public Function fnGetTB_Texts() As Boolean
		Call subGetInfoTexts()
		If bEveryThingsOK = 0 Then
			fnGetTB_Texts = False
		Else
			fnGetTB_Texts = True
		End If
	End Function
	
	''' <summary>
	''' All eight lists are cleared and then filled in parallel, so the same index in each list
	''' describes the same table row for strISO939.
	''' </summary>
	Public Function fnGetTb_Trail_Brake_Tab(ByRef strISO939 As String) As Boolean
		
		frmTabTrailer.DefInstance.lstProd.Items.Clear()
		frmTabTrailer.DefInstance.lstDiam.Items.Clear()
		frmTabTrailer.DefInstance.lstCyl.Items.Clear()
		frmTabTrailer.DefInstance.lstLever.Items.Clear()
		frmTabTrailer.DefInstance.lst100.Items.Clear()
		frmTabTrailer.DefInstance.lst200.Items.Clear()
		frmTabTrailer.DefInstance.lst300.Items.Clear()
		frmTabTrailer.DefInstance.lst450.Items.Clear()
		tb_Trailer_Brake.Index = "Primarykey"
		
		Do Until tb_Trailer_Brake.EOF = True
			If tb_Trailer_Brake.Fields("iso939").Value = strISO939 Then
				frmTabTrailer.DefInstance.lstProd.Items.Add(tb_Trailer_Brake.Fields("axle_term").Value)
				frmTabTrailer.DefInstance.lstDiam.Items.Add(Str(tb_Trailer_Brake.Fields("brake_diam").Value))
				frmTabTrailer.DefInstance.lstCyl.Items.Add(Str(tb_Trailer_Brake.Fields("brake_cyl").Value))
				frmTabTrailer.DefInstance.lstLever.Items.Add(Str(tb_Trailer_Brake.Fields("lever").Value))
				
				frmTabTrailer.DefInstance.lst100.Items.Add(Str(tb_Trailer_Brake.Fields("effect_100").Value))
				frmTabTrailer.DefInstance.lst200.Items.Add(Str(tb_Trailer_Brake.Fields("effect_200").Value))
				frmTabTrailer.DefInstance.lst300.Items.Add(Str(tb_Trailer_Brake.Fields("effect_300").Value))
				frmTabTrailer.DefInstance.lst450.Items.Add(Str(tb_Trailer_Brake.Fields("effect_450").Value))
			End If
			tb_Trailer_Brake.MoveNext()
		Loop 
		' Success means at least one row matched, counted through lstLever.
		If frmTabTrailer.DefInstance.lstLever.Items.Count > 0 Then
			fnGetTb_Trail_Brake_Tab = True
		Else
			fnGetTb_Trail_Brake_Tab = False
		End If
	End Function
	
	''' <summary>
	''' Uses the same scan as the tab version but fills frmBrakeTra. lstRadie and lstDiam are
	''' cleared here but not filled.
	''' </summary>
	Public Function fnGetTb_Trailer_Brake(ByRef strISO939 As String) As Boolean
		
		frmBrakeTra.DefInstance.lstType.Items.Clear()
		frmBrakeTra.DefInstance.lstAxle.Items.Clear()
		frmBrakeTra.DefInstance.lstCyl.Items.Clear()
		frmBrakeTra.DefInstance.lstLever.Items.Clear()
		frmBrakeTra.DefInstance.lstRadie.Items.Clear()
		frmBrakeTra.DefInstance.lstDiam.Items.Clear()
		Do Until tb_Trailer_Brake.EOF = True
			If tb_Trailer_Brake.Fields("iso939").Value = strISO939 Then
				frmBrakeTra.DefInstance.lstType.Items.Add(tb_Trailer_Brake.Fields("axle_term").Value)
				' brake_diam goes into lstAxle.
				frmBrakeTra.DefInstance.lstAxle.Items.Add(Str(tb_Trailer_Brake.Fields("brake_diam").Value))
				frmBrakeTra.DefInstance.lstCyl.Items.Add(Str(tb_Trailer_Brake.Fields("brake_cyl").Value))
				frmBrakeTra.DefInstance.lstLever.Items.Add(Str(tb_Trailer_Brake.Fields("lever").Value))
			End If
			tb_Trailer_Brake.MoveNext()
		Loop 
		If frmBrakeTra.DefInstance.lstLever.Items.Count > 0 Then
			fnGetTb_Trailer_Brake = True
		Else
			fnGetTb_Trailer_Brake = False
		End If
	End Function
	
	''' <summary>
	''' Finds the row whose type, drum diameter, cylinder, lever and standard match trailer axle
	''' nNo. It scales the four effect values by that axle's tyre factor as a percentage, so a
	''' factor of 95 with effect_100 of 1200 gives 1140. If several rows match, the last one wins.
	''' </summary>
	Public Function fnGetTb_Trailer_Brake_rest(ByRef strISO939 As String, ByRef nNo As Short) As Boolean
		
		' ReDim Preserve fixes each upper bound at 10 and keeps existing values, so nNo must be 0
		' to 10.
		ReDim Preserve arrnBrakeP_100_Tra(10)
		ReDim Preserve arrnBrakeP_200_Tra(10)
		ReDim Preserve arrnBrakeP_300_Tra(10)
		ReDim Preserve arrnBrakeP_450_Tra(10)
		
		Dim nTemp As Single
		Dim Format1 As String
		Format1 = "#####0"
		
		Do Until tb_Trailer_Brake.EOF = True
			If tb_Trailer_Brake.Fields("axle_term").Value = arrstrType_Tra(nNo) Then
				If tb_Trailer_Brake.Fields("brake_diam").Value = arrnBrakeDiam_Tra(nNo) Then
					If tb_Trailer_Brake.Fields("brake_cyl").Value = arrnBrake_cyl_Tra(nNo) Then
						If tb_Trailer_Brake.Fields("lever").Value = arrnLever_Tra(nNo) Then
							If tb_Trailer_Brake.Fields("iso939").Value = strISO939 Then
								nTemp = (arrnTyre_factor_Tra(nNo) / 100) * tb_Trailer_Brake.Fields("effect_100").Value
								' The "#####0" format rounds to a whole-number string, which is
								' then assigned to the array element by implicit conversion. For
								' example, 1140.6 becomes "1141".
								arrnBrakeP_100_Tra(nNo) = Format(nTemp, Format1)
								
								nTemp = (arrnTyre_factor_Tra(nNo) / 100) * tb_Trailer_Brake.Fields("effect_200").Value
								arrnBrakeP_200_Tra(nNo) = Format(nTemp, Format1)
								
								nTemp = (arrnTyre_factor_Tra(nNo) / 100) * tb_Trailer_Brake.Fields("effect_300").Value
								arrnBrakeP_300_Tra(nNo) = Format(nTemp, Format1)
								
								nTemp = (arrnTyre_factor_Tra(nNo) / 100) * tb_Trailer_Brake.Fields("effect_450").Value
								arrnBrakeP_450_Tra(nNo) = Format(nTemp, Format1)
							End If
						End If
					End If
				End If
			End If
			tb_Trailer_Brake.MoveNext()
		Loop 
	End Function
	
	Public Function fnGetTB_Tyre(ByVal nFORM As Short) As Boolean
		
		Dim strDiam As String
		Dim strRadie As String
		Dim strFactor As String
		
		' Rows are delivered in tyre_index1 order. Unlike fnGetTB_Files, an empty table returns
		' False.
		tb_Tyre.Index = "tyre_index1"
		If tb_Tyre.EOF = False Then
			tb_Tyre.MoveFirst()
			Do Until tb_Tyre.EOF = True
				strDiam = tb_Tyre.Fields("tyre_diam").Value
				strRadie = tb_Tyre.Fields("tyre_radie").Value
				strFactor = tb_Tyre.Fields("tyre_factor").Value
				' Code 1 feeds the multi-tyre list, code 7 the tab form and code 8 the trailer
				' form. Other codes stop at the first row with False.
				Select Case nFORM
					Case 1
						Call subAddMultiTyre(strDiam, strRadie, strFactor)
					Case 7
						Call subAddMulti_Tab(strDiam, strRadie, strFactor)
					Case 8
						Call subAddMulti_Tra(strDiam, strRadie, strFactor)
					Case Else
						Msg = globarrstrInfoTexts(174) & " Errno " & Err.Number & nFORM
						MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
						Return (False)
				End Select
				tb_Tyre.MoveNext()
			Loop 
			fnGetTB_Tyre = True
		Else
			Return (False)
		End If
	End Function
	
	''' <summary>
	''' Works like fnGetTB_Tyre over tb_TyreTra, and also accepts code 11, which passes the row's
	''' brake_diam as well.
	''' </summary>
	Public Function fnGetTB_TyreTra(ByVal nFORM As Short) As Boolean
		
		Dim strDiam As String
		Dim strRadie As String
		Dim strFactor As String
		Dim strBrakeDiam As String
		
		tb_TyreTra.Index = "tyre_index1"
		If tb_TyreTra.EOF = False Then
			tb_TyreTra.MoveFirst()
			Do Until tb_TyreTra.EOF = True
				strDiam = tb_TyreTra.Fields("tyre_diam").Value
				strRadie = tb_TyreTra.Fields("tyre_radie").Value
				strFactor = tb_TyreTra.Fields("tyre_factor").Value
				' brake_diam is read for every row, although only code 11 uses it.
				strBrakeDiam = tb_TyreTra.Fields("brake_diam").Value
				Select Case nFORM
					Case 1
						Call subAddMultiTyre(strDiam, strRadie, strFactor)
					Case 7
						Call subAddMulti_Tab(strDiam, strRadie, strFactor)
					Case 8
						Call subAddMulti_Tra(strDiam, strRadie, strFactor)
					Case 11
						Call subAddMulti_TabTra(strDiam, strRadie, strFactor, strBrakeDiam)
					Case Else
						Msg = globarrstrInfoTexts(174) & " Errno " & Err.Number & nFORM
						MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
						Return (False)
				End Select
				tb_TyreTra.MoveNext()
			Loop 
			fnGetTB_TyreTra = True
		Else
			Return (False)
		End If
	End Function
End Module
