Option Strict Off
Option Explicit On
Module SAVETRUC
	'Purpose: Save the truck and trailer data entered on the data entry
	'         screens in the database and in the vehicle files.

	Sub subTruckSave_Click()
		Dim FoundRecord As Boolean
		Dim strVehKey As String
		Dim strDescription As String
		Dim strFileName As String
		Dim strBlanks As String
		Dim FileID As Short
		Dim strDatabase As String
		Dim intFileOpenMode As Short
		Dim intFileUseMode As Short
		Dim intUpdateExtra As Short
		' Only the lengths matter: 8 and 20 are the widths used by RSet below.
		strVehKey = "        "
		strDescription = "                    "
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		If frmTruckSave.DefInstance.lblRegNo.Enabled Then
			' An empty box, or one with only spaces, is rejected.
			If Trim(frmTruckSave.DefInstance.tbRegNo.Text) = "" Then
				' No registration number entered - tell the user and go back.
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
				System.Windows.Forms.MessageBox.Show(globarrstrInfoTexts(187), " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
				frmTruckSave.DefInstance.tbRegNo.Focus()
				Exit Sub
			ElseIf GLOBALS_Renamed.globstrVehicle_Driver = "" Then
				' Do not save this vehicle
			Else
				' Do save truck
				' Put key in right format
				strVehKey = RSet(Trim(UCase(frmTruckSave.DefInstance.tbRegNo.Text)), Len(strVehKey))
				strDescription = RSet(UCase(frmTruckSave.DefInstance.tbDescrip.Text), Len(strDescription))
				' Write the vehicle on disk
				strBlanks = "VEH"
				strFileName = VEHICLE.fnCreateFileName(strVehKey, strBlanks)
				' write information in Database
				strDatabase = "Brake"
				intFileOpenMode = 0
				intFileUseMode = 0
				intUpdateExtra = 0
				' open database if closed
				If Not DBACCESS.fnOpenDatabase(strDatabase, intFileOpenMode, intFileUseMode, intUpdateExtra) Then
					System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
					End
				Else
					Call DBACCESS.TBOpen_Files()
					' False is taken to mean a record with this key already exists.
					FoundRecord = DBACCESS.fnAddTB_Files(strFileName, strDescription)
					' fnAddTB_Files (File Key, File's Description )
					' true = added ok, false = not added ok
					If FoundRecord Then
						' update description for vehicle
						VEHICLE.subSaveFileName(strFileName, strDescription)
						Call VEHICLE.subWriteVehicle(strFileName)
						System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
						' With the trailer panel disabled, the truck is the only save, so this
						' branch closes the database and ends or returns. Otherwise control falls
						' through to the close below and then into the trailer section.
						If Not frmTruckSave.DefInstance.lblRegNoTra.Enabled Then
							' if we registered trailer, do not close files
							Call DBACCESS.TBClose_Files()
							' Close data control
							Call DBACCESS.DBClose()
							' Close database
							If GLOBALS_Renamed.globn_SavePrint = 0 Then
								End
							Else
								frmBromSta.DefInstance.Show()
								frmTruckSave.DefInstance.Hide()
								Exit Sub
							End If
						End If
					Else
						' Error in adding record - means record with that key exists
						' could update record with a new description or Cancel.
						GLOBALS_Renamed.Msg = globarrstrInfoTexts(209)
						System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
						Dim response As System.Windows.Forms.DialogResult = System.Windows.Forms.MessageBox.Show(GLOBALS_Renamed.Msg, " ", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Question)
						If response = System.Windows.Forms.DialogResult.OK Then
							' User chose OK - update the record
							VEHICLE.subSaveFileName(strFileName, strDescription)
							' The description is rewritten in the database and the vehicle file is
							' written again, so both stay in step.
							Call DBACCESS.subUpdateDBFile(strDescription)
							' required - write .Veh file
							Call VEHICLE.subWriteVehicle(strFileName)
						Else
							' Chose to go back to screens
							Call DBACCESS.TBClose_Files()
							' Close data control
							Call DBACCESS.DBClose()
							' Close database
							Exit Sub

						End If
					End If
					Call DBACCESS.TBClose_Files()
					' Close data control
					Call DBACCESS.DBClose()
					' Close database
				End If
			End If
		End If
		If frmTruckSave.DefInstance.lblRegNoTra.Enabled Then
			' When this is empty or only spaces the truck, if checked, has already been saved, so
			' the next Save click reports the truck record as existing.
			If Trim(frmTruckSave.DefInstance.tbRegNoTra.Text) = "" Then
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
				System.Windows.Forms.MessageBox.Show(globarrstrInfoTexts(187), " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
				frmTruckSave.DefInstance.tbRegNoTra.Focus()
				Exit Sub
			ElseIf GLOBALS_Renamed.globnAxnoTra > 0 Then
				' Save trailer - filled out trailer data
				strVehKey = RSet(Trim(UCase(frmTruckSave.DefInstance.tbRegNoTra.Text)), Len(strVehKey))
				strDescription = RSet(Trim(UCase(frmTruckSave.DefInstance.tbDescripTra.Text)), Len(strDescription))
				' Write the trailer on disk
				strBlanks = "TRA"
				strFileName = VEHICLE.fnCreateFileName(strVehKey, strBlanks)
				' write information in Database
				strDatabase = "Brake"
				intUpdateExtra = 0
				intFileUseMode = 0
				intFileOpenMode = 0
				' Open database if closed
				If Not DBACCESS.fnOpenDatabase(strDatabase, intUpdateExtra, intFileUseMode, intFileOpenMode) Then
					System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
					End
				Else
					Call DBACCESS.TBOpen_Files()
					FoundRecord = DBACCESS.fnAddTB_Files(strFileName, strDescription)
					' fnAddTB_Files (File Key, File's Description )
					' true = added ok, false = not added ok
					If FoundRecord Then
						' Add record and update .Vtr file
						VEHICLE.subSaveFileName(strFileName, strDescription)
						Call VEHICLE.subWriteTrailer(strFileName)
					Else
						' Error in adding record - means record with that key exists
						' could update record with a new description or Cancel.
						GLOBALS_Renamed.Msg = globarrstrInfoTexts(209)
						System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
						Dim response As System.Windows.Forms.DialogResult = System.Windows.Forms.MessageBox.Show(GLOBALS_Renamed.Msg, " ", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Question)
						If response = System.Windows.Forms.DialogResult.OK Then
							' Update record
							VEHICLE.subSaveFileName(strFileName, strDescription)
							Call DBACCESS.subUpdateDBFile(strDescription)
							' required - write trailer file
							Call VEHICLE.subWriteTrailer(strFileName)
							System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
							Call DBACCESS.TBClose_Files()
							' Close data control
							Call DBACCESS.DBClose()
							' Close database
							If GLOBALS_Renamed.globn_SavePrint = 0 Then
								End
							Else
								frmBromSta.DefInstance.Show()
								frmTruckSave.DefInstance.Hide()
								Exit Sub
							End If
						Else
							' Chose to go back to screens and fill in data
							Call DBACCESS.TBClose_Files()
							' Close data control
							Call DBACCESS.DBClose()
							' Close database
							Exit Sub

						End If
					End If
					Call DBACCESS.TBClose_Files()
					' Close data control
					Call DBACCESS.DBClose()
					' Close database
				End If
			End If
		End If
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		' With globn_SavePrint 0 the program ends after saving; otherwise it returns to the main
		' form.
		If GLOBALS_Renamed.globn_SavePrint = 0 Then
			End
		Else
			frmBromSta.DefInstance.Show()
			frmTruckSave.DefInstance.Hide()
		End If
	End Sub

	Sub subYesSave_Click()
		' At least one of vehicle or trailer must be checked before the save form opens.
		If frmQuestionSave.DefInstance.chkVehicle.CheckState = System.Windows.Forms.CheckState.Unchecked And frmQuestionSave.DefInstance.chkTrailer.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			' No vehicle and no trailer, do not proceed
			' popup information box ask to choose one.
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			System.Windows.Forms.MessageBox.Show(globarrstrInfoTexts(201), " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
			frmQuestionSave.DefInstance.chkVehicle.Focus()
			Exit Sub
		End If
		' Disable both panels first so a choice made on an earlier visit does not leave a panel
		' enabled.
		frmTruckSave.DefInstance.lblRegNoTra.Enabled = False
		frmTruckSave.DefInstance.lblDescripTra.Enabled = False
		frmTruckSave.DefInstance.tbRegNoTra.Enabled = False
		frmTruckSave.DefInstance.tbDescripTra.Enabled = False
		frmTruckSave.DefInstance.lblRegNo.Enabled = False
		frmTruckSave.DefInstance.lblDescrip.Enabled = False
		frmTruckSave.DefInstance.tbRegNo.Enabled = False
		frmTruckSave.DefInstance.tbDescrip.Enabled = False
		Call subFillText_truckSave() ' fill-in text on the form
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		If frmQuestionSave.DefInstance.chkTrailer.CheckState = System.Windows.Forms.CheckState.Checked Then
			' light-on the trailer data-entry panel
			frmTruckSave.DefInstance.lblRegNoTra.Enabled = True
			frmTruckSave.DefInstance.lblDescripTra.Enabled = True
			frmTruckSave.DefInstance.tbRegNoTra.Enabled = True
			frmTruckSave.DefInstance.tbDescripTra.Enabled = True
		End If
		If frmQuestionSave.DefInstance.chkVehicle.CheckState = System.Windows.Forms.CheckState.Checked Then
			' light-on the vehicle data-entry panel
			frmTruckSave.DefInstance.lblRegNo.Enabled = True
			frmTruckSave.DefInstance.lblDescrip.Enabled = True
			frmTruckSave.DefInstance.tbRegNo.Enabled = True
			frmTruckSave.DefInstance.tbDescrip.Enabled = True
		End If
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		frmTruckSave.DefInstance.Show()
		frmQuestionSave.DefInstance.Hide()
		' When both are checked, the vehicle registration gets the focus first.
		If frmQuestionSave.DefInstance.chkVehicle.CheckState = System.Windows.Forms.CheckState.Checked Then
			frmTruckSave.DefInstance.tbRegNo.Focus()
		ElseIf frmQuestionSave.DefInstance.chkTrailer.CheckState = System.Windows.Forms.CheckState.Checked Then
			frmTruckSave.DefInstance.tbRegNoTra.Focus()
		End If
	End Sub

	Function FileErrors(ByRef errVal As Short) As Short
		' Returns 0 if the user chose Retry, 1 otherwise, 3 for an unknown error
		Dim objErrType As Object
		' objErrType is never assigned, so intErrType starts at 0 here and becomes 5 only for
		' error 68.
		Dim intErrType As Short = objErrType
		Dim strMsg As String
		Dim response As System.Windows.Forms.DialogResult
		Select Case errVal
			Case 68
				strMsg = "That device appears to be unavailable."
				intErrType = objErrType + 5
			Case 71 ' disk not ready
				strMsg = "The disk is not ready."
			Case 57 ' disk is full
				strMsg = "The disk is full."
			Case 52, 64
				strMsg = globarrstrInfoTexts(28)
			Case 76
				strMsg = globarrstrInfoTexts(220)
			Case 53 ' file does not exist
				strMsg = globarrstrInfoTexts(217)
			Case 54
				strMsg = globarrstrInfoTexts(218)
			Case 55 ' file is open already
				strMsg = globarrstrInfoTexts(219)
			Case 62 'End of file
				strMsg = "This file has a nonstandard end-of-file marker,"
				strMsg = strMsg & "or an attempt was made to read beyond "
				strMsg = strMsg & "the end-of-file marker."
			Case Else
				' Unlisted error numbers return 3 at once without showing any message.
				FileErrors = 3 ' take the otherwise case
				Exit Function
		End Select
		' Write a message
		If intErrType = 5 Then
			response = System.Windows.Forms.MessageBox.Show(strMsg, " ", System.Windows.Forms.MessageBoxButtons.RetryCancel, System.Windows.Forms.MessageBoxIcon.Exclamation)
		Else
			response = System.Windows.Forms.MessageBox.Show(strMsg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
		End If
		If response = System.Windows.Forms.DialogResult.Retry Then ' User chose Retry.
			FileErrors = 0
		Else
			FileErrors = 1
		End If
	End Function

	Sub subExit_Click()
		If globChoiceMade = -1 Then
			' Popup messagebox ask to save or not (Yes or No)
			Call subFillText_QuestionSave()
			frmQuestionSave.DefInstance.Show()
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			frmBromSta.DefInstance.Hide()
		Else
			' Both branches hide the main form and end the program, whatever the axle counts are.
			If globnDriver_AxleNo <> 0 Or globnAxnoTra <> 0 Then
				frmBromSta.DefInstance.Hide()
				'hide the form BROMSTA
				End
			Else
				'  Hide the BROMSTA Form
				frmBromSta.DefInstance.Hide()
				End
			End If
		End If
	End Sub

	''' <summary>
	''' Leaves the save form without saving and moves on to the print screen.
	''' </summary>
	Sub subExit_Click_TruckSave()

		' Fill-in strings for button
		Call BRAKESPE.subFillText_PrintBrake()
		' Show form and hide the save form
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		' Show comes before Focus because a control on a hidden form cannot take the focus.
		frmPrintBrSpec.DefInstance.Show()
		frmPrintBrSpec.DefInstance.cmdYes.Focus()
		frmTruckSave.DefInstance.Hide()

	End Sub

	Sub subFillText_QuestionSave()

		frmQuestionSave.DefInstance.lblHeader.Text = globarrstrInfoTexts(106) ' header
		frmQuestionSave.DefInstance.lblMessage1.Text = globarrstrInfoTexts(206)
		frmQuestionSave.DefInstance.lblInfo.Text = globarrstrInfoTexts(201)
		frmQuestionSave.DefInstance.cmdNo.Text = globarrstrInfoTexts(90) ' NO
		frmQuestionSave.DefInstance.cmdYes.Text = globarrstrInfoTexts(89) ' YES
		frmQuestionSave.DefInstance.chkVehicle.Text = globarrstrInfoTexts(2) ' Vehicle
		frmQuestionSave.DefInstance.chkTrailer.Text = globarrstrInfoTexts(3) ' Trailer
		frmQuestionSave.DefInstance.frSave.Text = globarrstrInfoTexts(204)

	End Sub

	Sub subFillText_truckSave()
		' fill-in text on the form

		Dim ctrNl As Object
		' The two texts in each message label are shown on separate lines.
		ctrNl = Chr(10) ' new line
		' Empty globals clear the boxes, so text left from an earlier showing of the form does not
		' remain.
		If globstrRegNo <> "" Then
			frmTruckSave.DefInstance.tbRegNo.Text = globstrRegNo 'reg number of vehicle
		Else
			frmTruckSave.DefInstance.tbRegNo.Text = ""
		End If
		If globstrDescr_Veh <> "" Then
			frmTruckSave.DefInstance.tbDescrip.Text = globstrDescr_Veh 'descr of vehicle
		Else
			frmTruckSave.DefInstance.tbDescrip.Text = ""
		End If
		If globstrRegNo_Tra <> "" Then ' Trailer
			frmTruckSave.DefInstance.tbRegNoTra.Text = globstrRegNo_Tra ' registration number of trailer
		Else
			frmTruckSave.DefInstance.tbRegNoTra.Text = ""
		End If
		If globstrDescr_Tra <> "" Then
			frmTruckSave.DefInstance.tbDescripTra.Text = globstrDescr_Tra ' descr of trailer
		Else
			frmTruckSave.DefInstance.tbDescripTra.Text = ""
		End If
		frmTruckSave.DefInstance.lblHeader.Text = globarrstrInfoTexts(106) ' header
		frmTruckSave.DefInstance.lblMessage1.Text = globarrstrInfoTexts(205) & ctrNl & globarrstrInfoTexts(202) 'information
		frmTruckSave.DefInstance.lblRegNo.Text = globarrstrInfoTexts(105) ' registration number of vehicle
		frmTruckSave.DefInstance.lblDescrip.Text = globarrstrInfoTexts(108) ' descr of vehicle
		' Both messages share the first text and differ only in the second line.
		frmTruckSave.DefInstance.lblMessage2.Text = globarrstrInfoTexts(205) & ctrNl & globarrstrInfoTexts(203) 'information
		frmTruckSave.DefInstance.lblRegNoTra.Text = globarrstrInfoTexts(105) ' registration number of trailer
		frmTruckSave.DefInstance.lblDescripTra.Text = globarrstrInfoTexts(108) ' descr of trailer
		frmTruckSave.DefInstance.lblInfo.Text = globarrstrInfoTexts(107) ' information
		frmTruckSave.DefInstance.cmdSave.Text = globarrstrInfoTexts(103) ' save
		frmTruckSave.DefInstance.cmdExit.Text = globarrstrInfoTexts(6) ' exit
	End Sub

	''' <summary>
	''' Declining to save ends the program when globn_SavePrint is 0; otherwise it returns to the
	''' main form.
	''' </summary>
	Sub subNoSave_Click()
		If globn_SavePrint = 0 Then
			End
		Else
			'Show the BROMSTA Form and Hide the form
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			frmBromSta.DefInstance.Show()
			frmQuestionSave.DefInstance.Hide()
		End If

	End Sub

	Sub subSavePrn_Click()
		' A pending choice, or any filled-in vehicle or trailer, leads to the save question.
		' Otherwise only an information box is shown and the main form stays.
		If globChoiceMade = -1 Then
			' Popup messagebox ask to save or not (Yes or No)
			Call subFillText_QuestionSave()
			frmQuestionSave.DefInstance.Show()
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			frmBromSta.DefInstance.Hide()
		ElseIf globnDriver_AxleNo <> 0 Or globnAxnoTra <> 0 Then
			' Vehicle or trailer is filled in - ask to save (Yes or No)
			Call subFillText_QuestionSave()
			frmQuestionSave.DefInstance.Show()
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			frmBromSta.DefInstance.Hide()
		Else
			' general information box
			System.Windows.Forms.MessageBox.Show(globarrstrInfoTexts(251), " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
		End If
	End Sub
End Module
