' Runs the vehicle side of a brake-calculation program. It starts the application, guides the user
' through choosing a product and an axle set-up, works out brake values per axle at four pressure
' levels, adds them up, derives retard figures from the vehicle weight, and saves the results as
' text files. Data moves from the list boxes on frmBrakeAxle into module-level parallel arrays
' indexed from 1 to nHighestNumber. From there it goes through fnCalculate_Br_Po into the four
' arrnBrakeP arrays, and then into the frmBrakePow lists and sum labels, which subCalc_Ret_Veh
' reads back. Forms are reached through DefInstance and shown and hidden in turn, and nFunction
' decides between adding axles and changing one. Load failures end the program with End, either
' directly or through Main, and the captions come from globarrstrInfoTexts, so the texts must be
' loaded before any subFillScreen routine runs.
Option Strict Off
Option Explicit On
Module VEHICLE
	
	''' <summary>
	''' Multiplies the cylinder value by 2.54 squared and by 10, which is 64.516 in total; for
	''' Brake_cyl = 20 the result is 1290.32. The value is copied to a local first, so the ByRef
	''' argument is never written back.
	''' </summary>
	Function fnCalc_diam(ByRef Brake_cyl As Short) As Single
		Dim fBTB As Single
		Dim Brake_Diam As Single
		Dim nHide_Brake_Cyl As Short
		nHide_Brake_Cyl = Brake_cyl
		fBTB = 2.54
		Brake_Diam = nHide_Brake_Cyl * fBTB * fBTB * 10
		fnCalc_diam = Brake_Diam
	End Function
	
	''' <summary>
	''' Returns eff_power × BRAKE_FACT × Brake_diam × Brake_cyl × Lever divided by 12.7 × 526,
	''' multiplied by gTyre_Factor and rounded to a whole number. Example: 0.6, 0.6, 400, 1290.32
	''' and 150 with factor 1 gives 27870912 / 6680.2 ≈ 4172.17, which is returned as 4172. The
	''' intermediate value is held in a Single.
	''' </summary>
	Function fnCalculate_Br_Po(ByVal eff_power As Single, ByVal BRAKE_FACT As Double, ByVal Brake_diam As Double, ByVal Brake_cyl As Double, ByVal Lever As Double, ByVal Tyre_Radie As Double, ByVal gTyre_Factor As Single) As Double
		Dim fBrake_Power As Single
		Dim nCalculate_Br_Po As Integer
		Dim nPressure As Short
		Dim strFormat As String
		nPressure = 526
		fBrake_Power = (eff_power * BRAKE_FACT * Brake_diam * Brake_cyl * Lever) / (12.7 * nPressure)
		fBrake_Power = fBrake_Power * gTyre_Factor
		strFormat = "#####0"
		' Format with "#####0" rounds to no decimals before CInt turns the text back into a
		' number, so 4172.17 becomes 4172.
		nCalculate_Br_Po = CInt(Format(fBrake_Power, strFormat))
		fnCalculate_Br_Po = nCalculate_Br_Po
	End Function
	
	''' <summary>
	''' Checks the weight text box and returns True only for numeric text from MIN_WEIGHT to
	''' MAX_WEIGHT inclusive. Each rejection shows a message built from globarrstrInfoTexts in the
	''' shared Msg, puts focus back on the box and returns False, so the caller can simply leave the
	''' dialog as it is.
	''' </summary>
	Function fnCheckWeight() As Boolean
		Dim varWeight As String
		Dim sMsg As String
		
		' vbLf puts the second part of each message on its own line.
		sMsg = vbLf
		' Empty text is rejected before IsNumeric so that it gets its own message.
		If frmWeight.DefInstance.tbWeight.Text = "" Then
			Msg = globarrstrInfoTexts(35)
			System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
			frmWeight.DefInstance.tbWeight.Focus()
			fnCheckWeight = False
			Exit Function
		End If
		
		varWeight = frmWeight.DefInstance.tbWeight.Text
		
		If IsNumeric(varWeight) Then
			' With Option Strict Off the string is converted to a number for these comparisons, so
			' the text is compared by value; both bounds themselves are accepted.
			If varWeight >= MIN_WEIGHT And varWeight <= MAX_WEIGHT Then
			Else
				Msg = globarrstrInfoTexts(191) & sMsg
				Msg = Msg & globarrstrInfoTexts(39) & Space(1)
				Msg = Msg & MIN_WEIGHT & "-" & MAX_WEIGHT & Space(1) & globarrstrInfoTexts(40)
				System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
				frmWeight.DefInstance.tbWeight.Focus()
				fnCheckWeight = False
				Exit Function
			End If
		Else
			Msg = globarrstrInfoTexts(159) & sMsg & globarrstrInfoTexts(207)
			System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
			frmWeight.DefInstance.tbWeight.Focus()
			fnCheckWeight = False
			Exit Function
		End If
		
		fnCheckWeight = True
	End Function
	
	Function fnCreateFileName(ByVal strRegno As String, ByVal strFileExt As String) As String
		'   This function creates full filename from regnr
		'   and vehicle/trailer tag(last three characters). It
		'	makes the function case insensitive by upper-casing
		'	all strings.
		'********************************************************
		Dim sFileNm As String
		
		sFileNm = strRegno & "." & strFileExt
		' For "abc12" and "veh" the result is "ABC12.VEH"; Trim only strips spaces at the two
		' outer ends of the combined name.
		fnCreateFileName = Trim(UCase(sFileNm))
		
	End Function
	
	''' <summary>
	''' Returns False only when FileLen raises error 53 (file not found); every other outcome
	''' returns True, including any other error, because On Error Resume Next passes over it. A file
	''' length too large for the Short raises an overflow, which is skipped the same way and also
	''' gives True.
	''' </summary>
	Function fnDoesFileExist(ByRef sFileName As String) As Boolean 
		Dim nFileLen As Short
		On Error Resume Next
		
		nFileLen = FileLen(sFileName)
		If Err.Number = 53 Then 
			' File name was not found.
			Err.Clear()
			fnDoesFileExist = False
		Else
			fnDoesFileExist = True
		End If
		
	End Function
	
	''' <summary>
	''' Opens the Brake database and loads the text table; only when that load succeeds are the
	''' table and database closed and the start form captioned. The result is a Short, so True is
	''' stored as -1 and still compares equal to True in Main.
	''' </summary>
	Function fnInitiateProgram() As Short
		Dim strDatabase As String
		
		strDatabase = "Brake"
		
		' End stops the whole application at once, so a failed open never returns to Main.
		If fnOpenDatabase(strDatabase, 0, 0, 0) = False Then
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			End
		End If
		''   Open Text table
		Call TBOpenTexts()
		
		fnInitiateProgram = fnGetTB_Texts
		If fnInitiateProgram = True Then
			' subFillScreenBromSta reads globarrstrInfoTexts after the text table has been closed.
			Call TBCloseTexts()
			Call DBClose()
			
			Call subFillScreenBromSta()
		End If
	End Function
	
	''' <summary>
	''' Loads product and driver-axle data for form code nFORM, opening, reading and closing each
	''' table in turn. It returns True when both loads succeed; either failure shows a message
	''' naming the table and ends the program, so callers only ever get True back.
	''' </summary>
	Function fnInitiateVehProd(ByVal nFORM As Short) As Short
		Dim strDatabase As String
		
		strDatabase = "Brake"
		If fnOpenDatabase(strDatabase, 0, 0, 0) = False Then
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			End
		End If
		
		''   Open Vehicle Products table
		Call TBOpenVehicle_Prod()
		
		If fnGetTb_Vehicle_Prod(globstrISO939, nFORM) Then
			
			Call TBCloseVehicle_Prod()
			Call TBOpenVehicle_Driver()
			
			If fnGetTb_Vehicle_Driver(nFORM) = True Then
				Call TBCloseVehicle_Driver()
				fnInitiateVehProd = True
			Else
				Msg = globarrstrInfoTexts(176) & " Vehicle_Driver table "
				System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
				End
			End If
		Else
			Msg = globarrstrInfoTexts(176) & " Vehicle_Prod table "
			System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			End
		End If
	End Function
	
	''' <summary>
	''' Startup order: refuse a second instance, apply a pending database upgrade, make sure the
	''' save folder exists, read the language setting, then load the texts before the start form is
	''' shown.
	''' </summary>
	Sub Main()
		' GetProcessesByName returns every running process with this name, the current one
		' included. With one instance UBound is 0 and startup continues; with a second instance it
		' is 1 and that instance ends here.
		If UBound(System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName)) > 0 Then
			End
		End If
		
		Dim sCommonAppData As String
		sCommonAppData = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
		
		Dim regVar As Microsoft.Win32.RegistryKey
		
		Dim file_path_brake As String
		' Base folder under the common application data folder; brake.tmp and brake.mdb are looked
		' for here.
		file_path_brake = sCommonAppData & "\Tech Tool\Toolbox\Brake\"
		
		Dim filename_upd As String
		filename_upd = file_path_brake & "\brake.tmp"
		
		' brake.tmp is the file that subUpgradeFromPreviousDatabase renames into brake.mdb, so the
		' upgrade only runs when it is present.
		If fnDoesFileExist(filename_upd) Then
			Call subUpgradeFromPreviousDatabase()
		End If
		
		' setting the file path
		file_path = file_path_brake & "\TRUCK\"
		
		' file_path is where subWriteVehicle and subWriteTrailer create their files, so the folder
		' must exist before any save; CreateDirectory also creates missing parent folders.
		If Not System.IO.Directory.Exists(file_path) Then
			' create the directory if it doesn't exist
			System.IO.Directory.CreateDirectory(file_path)
		End If
		
		' If the key is missing, OpenSubKey returns Nothing and sCurrentLang is left as it is.
		regVar = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\torronix\Toolbox\Settings", False)
		If regVar IsNot Nothing Then
			' If the Language value itself is absent, GetValue returns Nothing and sCurrentLang
			' becomes Nothing.
			sCurrentLang = regVar.GetValue("Language")
			regVar.Close()
		End If
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		' The message on failure is fixed English text because globarrstrInfoTexts may not have
		' been filled.
		If fnInitiateProgram() = True Then
			globChoiceMade = 0
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			frmBromSta.DefInstance.Show()
		Else
			Msg = "Can't open TextTabel Brake Error"
			System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			End
		End If
	End Sub

	Sub subAlignForm(ByRef fForm As System.Windows.Forms.Form)
	End Sub
	
	''' <summary>
	''' Recomputes the four brake values for every stored axle from 1 to nHighestNumber, using the
	''' parallel input arrays. ReDim Preserve to upper bound 6 keeps existing values and makes sure
	''' slots 0 to 6 exist; when nHighestNumber is 0 the loop does nothing.
	''' </summary>
	Sub subCalc_Brake()
		ReDim Preserve arrnBrakeP_100(6)
		ReDim Preserve arrnBrakeP_200(6)
		ReDim Preserve arrnBrakeP_300(6)
		ReDim Preserve arrnBrakeP_450(6)
		Dim nRun As Short
		Dim nBrake_diam As Double
		Dim nBrake_cyl As Short
		Dim nLever As Double
		Dim gTyre_Radie As Double
		Dim gTyre_Factor As Single
		Dim nCalc_Diam As Double
		
		nRun = 1
		
		For nRun = 1 To nHighestNumber
			nBrake_diam = arrnBrakeDiam(nRun)
			nBrake_cyl = arrnBrake_cyl(nRun)
			nLever = arrnLever(nRun)
			gTyre_Radie = arrgTyre_radie(nRun)
			' Tyre factors are stored as whole percentages in a Short, so 95 becomes 0.95 here.
			gTyre_Factor = arrnTyre_factor(nRun) / 100
			' The result of fnCalc_diam goes into the Brake_cyl parameter of fnCalculate_Br_Po,
			' and the stored brake diameter goes into Brake_diam. The four calls below differ only
			' in their first argument, so before rounding the 200 value is 1.6/0.6 times the 100
			' value.
			nCalc_Diam = fnCalc_diam(nBrake_cyl)
			
			' Calculate brake power for brake pressure 100 kPa
			arrnBrakeP_100(nRun) = fnCalculate_Br_Po(0.6, 0.6, nBrake_diam, _
				nCalc_Diam, nLever, gTyre_Radie, gTyre_Factor)
			
			' Calculate brake power for brake pressure 200 kPa
			arrnBrakeP_200(nRun) = fnCalculate_Br_Po(1.6, 0.6, nBrake_diam, _
				nCalc_Diam, nLever, gTyre_Radie, gTyre_Factor)
			
			' Calculate brake power for brake pressure 300 kPa
			arrnBrakeP_300(nRun) = fnCalculate_Br_Po(2.6, 0.6, nBrake_diam, _
				nCalc_Diam, nLever, gTyre_Radie, gTyre_Factor)
			
			'                                                 Calculate brake power for brake pressure 450 kPa
			arrnBrakeP_450(nRun) = fnCalculate_Br_Po(4.1, 0.6, nBrake_diam, _
				nCalc_Diam, nLever, gTyre_Radie, gTyre_Factor)
		Next 
	End Sub
	
	''' <summary>
	''' Runs the same calculation as one pass of subCalc_Brake, but only for axle nNo, after
	''' subFillArrAxle_Veh_Chang has replaced that axle's inputs. It does not resize the arrays, so
	''' nNo must already be within their bounds.
	''' </summary>
	Sub subCalc_Brake_Change(ByVal nNo As Short)
		Dim nBrake_diam As Double
		Dim nBrake_cyl As Short
		Dim nLever As Double
		Dim gTyre_Radie As Double
		Dim gTyre_Factor As Single
		Dim nCalc_Diam As Double
		
		
		nBrake_diam = arrnBrakeDiam(nNo)
		nBrake_cyl = arrnBrake_cyl(nNo)
		nLever = arrnLever(nNo)
		gTyre_Radie = arrgTyre_radie(nNo)
		gTyre_Factor = arrnTyre_factor(nNo) / 100
		nCalc_Diam = fnCalc_diam(nBrake_cyl)
		
		'            'Calculate brake power for brake pressure 100 kPa
		arrnBrakeP_100(nNo) = fnCalculate_Br_Po(0.6, 0.6, nBrake_diam, _
			nCalc_Diam, nLever, gTyre_Radie, gTyre_Factor)
		
		''Calculate brake power for brake pressure 200 kPa
		arrnBrakeP_200(nNo) = fnCalculate_Br_Po(1.6, 0.6, nBrake_diam, _
			nCalc_Diam, nLever, gTyre_Radie, gTyre_Factor)
		
		''Calculate brake power for brake pressure 300 kPa
		arrnBrakeP_300(nNo) = fnCalculate_Br_Po(2.6, 0.6, nBrake_diam, _
			nCalc_Diam, nLever, gTyre_Radie, gTyre_Factor)
		
		'                                                 Calculate brake power for brake pressure 450 kPa
		arrnBrakeP_450(nNo) = fnCalculate_Br_Po(4.1, 0.6, nBrake_diam, _
			nCalc_Diam, nLever, gTyre_Radie, gTyre_Factor)
	End Sub
	
	''' <summary>
	''' Turns the four brake sums shown on frmBrakePow into retard values for globnWeightVeh and
	''' lists one value per pressure column. The sums are read back from lblS100 to lblS450, so
	''' subInitiateBrake_Power must have written them first; Val reads the text Str produced, and an
	''' empty label gives 0.
	''' </summary>
	Sub subCalc_Ret_Veh()
		Dim nNo As Short
		Dim gTmp_Brake As Single
		Dim gSumRet As Single
		
		' Only the retard lists are cleared, because each run adds exactly one entry to each of
		' them.
		frmBrakePow.DefInstance.lstR100.Items.Clear()
		frmBrakePow.DefInstance.lstR200.Items.Clear()
		frmBrakePow.DefInstance.lstR300.Items.Clear()
		frmBrakePow.DefInstance.lstR450.Items.Clear()
		Dim nSum_Brake_100 As Single
		Dim nSum_Brake_200 As Single
		Dim nSum_Brake_300 As Single
		Dim nSum_Brake_450 As Single
		
		nSum_Brake_100 = Val(frmBrakePow.DefInstance.lblS100.Text)
		nSum_Brake_200 = Val(frmBrakePow.DefInstance.lblS200.Text)
		nSum_Brake_300 = Val(frmBrakePow.DefInstance.lblS300.Text)
		nSum_Brake_450 = Val(frmBrakePow.DefInstance.lblS450.Text)
		'        /*
		'         *  Calculate retard for Vehicle  Brake_Pressure 100, 200, 300 and 450
		'         */
		nNo = 1
		' nNo chooses both the sum to use and the target column: 1 is 100, 2 is 200, 3 is 300 and
		' 4 is 450.
		For nNo = 1 To 4
			Select Case nNo
				Case 1
					gTmp_Brake = nSum_Brake_100
				Case 2
					gTmp_Brake = nSum_Brake_200
				Case 3
					gTmp_Brake = nSum_Brake_300
				Case 4
					gTmp_Brake = nSum_Brake_450
			End Select
			gSumRet = fnCalc_Retard(gTmp_Brake, globnWeightVeh)
			Call subFillSumRetard_Veh(gSumRet, nNo)
		Next 
	End Sub
	
	''' <summary>
	''' Replaces the axle whose number is shown in lblNo with the current selection and recomputes
	''' only that axle. It then rebuilds the whole power form: lists cleared, refilled with new
	''' sums, retard recomputed with the existing weight, captions set. The order matters because
	''' subCalc_Ret_Veh reads the sums that subInitiateBrake_Power writes.
	''' </summary>
	Sub subChangeSelection()
		Dim nNo As Short
		' Val turns the label text into the array row to replace; for example "2" gives row 2.
		nNo = Val(frmBrakeAxle.DefInstance.lblNo.Text)
		Call subFillArrAxle_Veh_Chang(nNo)
		Call subCalc_Brake_Change(CShort(nNo))
		Call subClearlst_BraPowVeh()
		Call subInitiateBrake_Power()
		Call subCalc_Ret_Veh()
		Call subFillScreenBrakePow()
		globChoiceMade = True
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		' Timer1 is switched off before frmBrakeAxle is hidden, as on the other exits from that
		' form.
		frmBrakeAxle.DefInstance.Timer1.Enabled = False
		frmBrakeAxle.DefInstance.Hide()
		If nDirection = 3 Then
			frmEvaluate.DefInstance.Hide()
		End If
		
		frmBrakePow.DefInstance.Show()
		System.Windows.Forms.Application.DoEvents()
	End Sub
	
	''' <summary>
	''' Empties the seven lists on frmBrakeAxle so that subFillBrakeAxlefrm refills them from an
	''' empty state.
	''' </summary>
	Sub subClearlst_BrakeAxlefrm()
		frmBrakeAxle.DefInstance.lstType.Items.Clear()
		frmBrakeAxle.DefInstance.lstAxle.Items.Clear()
		frmBrakeAxle.DefInstance.lstCyl.Items.Clear()
		frmBrakeAxle.DefInstance.lstLever.Items.Clear()
		frmBrakeAxle.DefInstance.lstBrDiam.Items.Clear()
		frmBrakeAxle.DefInstance.lstDiam.Items.Clear()
		frmBrakeAxle.DefInstance.lstRadie.Items.Clear()
	End Sub
	
	''' <summary>
	''' Empties every list on frmBrakePow and refreshes the weight, driver and product labels from
	''' the globals. It must run before subInitiateBrake_Power, which only adds items.
	''' </summary>
	Sub subClearlst_BraPowVeh()
		frmBrakePow.DefInstance.lstType.Items.Clear()
		frmBrakePow.DefInstance.lstAxle.Items.Clear()
		frmBrakePow.DefInstance.lstCyl.Items.Clear()
		frmBrakePow.DefInstance.lstLever.Items.Clear()
		frmBrakePow.DefInstance.lstDiam.Items.Clear()
		frmBrakePow.DefInstance.lstRadie.Items.Clear()
		frmBrakePow.DefInstance.lstB100.Items.Clear()
		frmBrakePow.DefInstance.lstB200.Items.Clear()
		frmBrakePow.DefInstance.lstB300.Items.Clear()
		frmBrakePow.DefInstance.lstB450.Items.Clear()
		frmBrakePow.DefInstance.lstNo.Items.Clear()
		frmBrakePow.DefInstance.lstNo1.Items.Clear()
		frmBrakePow.DefInstance.lstNo2.Items.Clear()
		frmBrakePow.DefInstance.lstR100.Items.Clear()
		frmBrakePow.DefInstance.lstR200.Items.Clear()
		frmBrakePow.DefInstance.lstR300.Items.Clear()
		frmBrakePow.DefInstance.lstR450.Items.Clear()
		frmBrakePow.DefInstance.lblWeSum.Text = CStr(globnWeightVeh)
		frmBrakePow.DefInstance.lblDriver.Text = globstrVehicle_Driver
		frmBrakePow.DefInstance.lblChosType.Text = globstrProduct
	End Sub
	
	''' <summary>
	''' Handles Continue on the axle form. A brake-diameter selection and a tyre-radius selection
	''' are both required; then the axle is added when nFunction is 0 or replaced when it is 1, and
	''' any other value does nothing.
	''' </summary>
	Sub subCont_Click_frmBrakeAxle()
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		' The timer is restarted first, so it keeps running even when a check below returns early.
		Call subInitBrakeAxle_time()
		If frmBrakeAxle.DefInstance.lstBrDiam.SelectedIndex < 0 Then
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			Msg = globarrstrInfoTexts(184)
			System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
			frmBrakeAxle.DefInstance.lstBrDiam.Focus()
			Exit Sub
		End If
		If frmBrakeAxle.DefInstance.lstRadie.SelectedIndex < 0 Then
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			Msg = globarrstrInfoTexts(21)
			System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
			frmBrakeAxle.DefInstance.lstRadie.Focus()
			Exit Sub
		End If
		If nFunction = 0 Then
			Call subNewSelection()
		ElseIf nFunction = 1 Then 
			Call subChangeSelection()
		End If
		
	End Sub
	
	Sub subCont_Click_frmBrakePow()
		
	End Sub
	
	''' <summary>
	''' Handles Continue on the vehicle-type form. Both a product and an axle-count entry must be
	''' selected. The chosen texts go into globstrProduct and globstrVehicle_Driver before
	''' subFillBrakeAxlefrm, which passes them to the axle-table load.
	''' </summary>
	Sub subCont_Click_frmVehicle()
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		
		If frmVehicleType.DefInstance.lstProd.SelectedIndex < 0 Then
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			Msg = globarrstrInfoTexts(181)
			System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
			frmVehicleType.DefInstance.lstProd.Focus()
			Exit Sub
		End If
		If frmVehicleType.DefInstance.lstAxleNo.SelectedIndex < 0 Then
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			Msg = globarrstrInfoTexts(182)
			System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
			frmVehicleType.DefInstance.lstAxleNo.Focus()
			Exit Sub
		End If
		
		Dim nSelect As Short
		
		nSelect = frmVehicleType.DefInstance.lstProd.SelectedIndex
		globstrProduct = Trim(frmVehicleType.DefInstance.lstProd.Items.Item((nSelect)).ToString)
		nSelect = frmVehicleType.DefInstance.lstAxleNo.SelectedIndex
		globstrVehicle_Driver = frmVehicleType.DefInstance.lstAxleNo.Items.Item(nSelect).ToString
		
		Call subFillBrakeAxlefrm()
		Call subFillScreenBrakeAxle()
		' Starting a new vehicle discards earlier axles: both counters go to 0, and
		' subInitiateBrakeAxle then raises nIndAxle to 1 for the first axle.
		nHighestNumber = 0
		nIndAxle = 0
		
		Call subInitiateBrakeAxle()
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		frmBrakeAxle.DefInstance.Show()
		frmVehicleType.DefInstance.Hide()
	End Sub
	
	''' <summary>
	''' The weight is taken only after fnCheckWeight passes, so CSng always gets numeric text within
	''' the range; the retard figures are then recalculated with the new weight. When the check
	''' fails, the dialog is left open and nothing is recalculated.
	''' </summary>
	Sub subCont_Click_frmWeight()
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		If fnCheckWeight() = True Then
			globnWeightVeh = CSng(frmWeight.DefInstance.tbWeight.Text)
			frmBrakePow.DefInstance.lblWeSum.Text = frmWeight.DefInstance.tbWeight.Text
			frmWeight.DefInstance.Hide()
			Call subCalc_Ret_Veh()
		End If
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	
	''' <summary>
	''' Fills the law-demand texts before showing that form, and stops the power form's timer before
	''' hiding it.
	''' </summary>
	Sub subContr_Vehicle()
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		Call subFill_Text_Law()
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		frmLawDemands.DefInstance.Show()
		frmBrakePow.DefInstance.Timer1.Enabled = False
		frmBrakePow.DefInstance.Hide()
	End Sub
	
	''' <summary>
	''' Returns to the start form. The form is shown before cmdTrailer.Focus because a control on a
	''' hidden form cannot take focus, and Timer1 is stopped before frmBrakePow is hidden.
	''' </summary>
	Sub subExit_Click_BrakePow()
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		frmBromSta.DefInstance.Show()
		frmBromSta.DefInstance.cmdTrailer.Focus()
		frmBrakePow.DefInstance.Timer1.Enabled = False
		frmBrakePow.DefInstance.Hide()
	End Sub
	
	''' <summary>
	''' Same return to the start form from frmBrakeAxle; Show again comes before Focus.
	''' </summary>
	Sub subExit_Click_Choice()
		
		frmBromSta.DefInstance.Show()
		frmBrakeAxle.DefInstance.Timer1.Enabled = False
		frmBrakeAxle.DefInstance.Hide()
		frmBromSta.DefInstance.cmdTrailer.Focus()
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	
	Sub subExit_Click_Veh()
		
		frmBromSta.DefInstance.Show()
		frmVehicleType.DefInstance.Hide()
		frmBromSta.DefInstance.cmdTrailer.Focus()
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
	
	''' <summary>
	''' Overwrites row nNo of the axle arrays with the current selection on frmBrakeAxle. The brake
	''' row index is taken from lstLever, so it depends on subTimer1Event having copied the
	''' selection from lstBrDiam. The tyre row comes from lstRadie, and the ItemData of the selected
	''' item gives the tyre factor percentage.
	''' </summary>
	Sub subFillArrAxle_Veh_Chang(ByRef nNo As Short)
		Dim nSelect As Short
		
		nSelect = frmBrakeAxle.DefInstance.lstLever.SelectedIndex
		arrstrType(nNo) = frmBrakeAxle.DefInstance.lstType.Items.Item(nSelect).ToString
		arrstrTerm(nNo) = frmBrakeAxle.DefInstance.lstAxle.Items.Item(nSelect).ToString
		arrnBrake_cyl(nNo) = CShort(frmBrakeAxle.DefInstance.lstCyl.Items.Item(nSelect).ToString)
		arrnLever(nNo) = CShort(frmBrakeAxle.DefInstance.lstLever.Items.Item(nSelect).ToString)
		' Val stops at the first character that is not part of a number, so text such as "410 mm"
		' gives 410.
		arrnBrakeDiam(nNo) = Val(frmBrakeAxle.DefInstance.lstBrDiam.Items.Item(nSelect).ToString)
		
		nSelect = frmBrakeAxle.DefInstance.lstRadie.SelectedIndex
		arrstrTyre_diam(nNo) = frmBrakeAxle.DefInstance.lstDiam.Items.Item(nSelect).ToString
		arrgTyre_radie(nNo) = CSng(frmBrakeAxle.DefInstance.lstRadie.Items.Item(nSelect).ToString)
		arrnTyre_factor(nNo) = CShort((CType(frmBrakeAxle.DefInstance.lstRadie.Items.Item(frmBrakeAxle.DefInstance.lstRadie.SelectedIndex), cListBoxItem)).ItemData)
	End Sub
	
	''' <summary>
	''' Appends the current frmBrakeAxle selection as a new axle row and computes its four brake
	''' values. nHighestNumber is raised before it is used, so rows start at 1 and index 0 stays
	''' unused. Because the arrays are sized to upper bound 6, a seventh row would raise an index
	''' error.
	''' </summary>
	Sub subFillArrayAxle_brake()
		
		ReDim Preserve arrstrType(6)
		ReDim Preserve arrstrTerm(6)
		ReDim Preserve arrnBrake_cyl(6)
		ReDim Preserve arrnLever(6)
		ReDim Preserve arrstrTyre_diam(6)
		ReDim Preserve arrgTyre_radie(6)
		ReDim Preserve arrnTyre_factor(6)
		ReDim Preserve arrnBrakeDiam(6)
		ReDim Preserve arrnBrakeP_100(6)
		ReDim Preserve arrnBrakeP_200(6)
		ReDim Preserve arrnBrakeP_300(6)
		ReDim Preserve arrnBrakeP_450(6)
		
		nHighestNumber = nHighestNumber + 1
		Dim nBrake_diam As Single
		Dim nBrake_cyl As Short
		Dim nLever As Single
		Dim gTyre_Radie As Single
		Dim gTyre_Factor As Single
		Dim nCalc_Diam As Single
		
		Dim nSelect As Short
		
		' Here the brake row index comes from lstBrDiam, the list that subCont_Click_frmBrakeAxle
		' checks for a selection.
		nSelect = frmBrakeAxle.DefInstance.lstBrDiam.SelectedIndex
		arrstrType(nHighestNumber) = frmBrakeAxle.DefInstance.lstType.Items.Item(nSelect).ToString
		arrstrTerm(nHighestNumber) = frmBrakeAxle.DefInstance.lstAxle.Items.Item(nSelect).ToString
		arrnBrake_cyl(nHighestNumber) = CShort(frmBrakeAxle.DefInstance.lstCyl.Items.Item(nSelect).ToString)
		nBrake_cyl = arrnBrake_cyl(nHighestNumber)
		arrnLever(nHighestNumber) = CShort(frmBrakeAxle.DefInstance.lstLever.Items.Item(nSelect).ToString)
		nLever = arrnLever(nHighestNumber)
		arrnBrakeDiam(nHighestNumber) = Val(frmBrakeAxle.DefInstance.lstBrDiam.Items.Item(nSelect).ToString)
		nBrake_diam = arrnBrakeDiam(nHighestNumber)
		
		nSelect = frmBrakeAxle.DefInstance.lstRadie.SelectedIndex
		arrstrTyre_diam(nHighestNumber) = frmBrakeAxle.DefInstance.lstDiam.Items.Item(nSelect).ToString
		arrgTyre_radie(nHighestNumber) = CSng(frmBrakeAxle.DefInstance.lstRadie.Items.Item(nSelect).ToString)
		gTyre_Radie = arrgTyre_radie(nHighestNumber)
		arrnTyre_factor(nHighestNumber) = CShort((CType(frmBrakeAxle.DefInstance.lstRadie.Items.Item(frmBrakeAxle.DefInstance.lstRadie.SelectedIndex), cListBoxItem)).ItemData)
		' Same percentage scaling as in subCalc_Brake: 100 gives a factor of 1.
		gTyre_Factor = arrnTyre_factor(nHighestNumber) / 100
		
		nCalc_Diam = fnCalc_diam(nBrake_cyl)
		
		'            'Calculate brake power for brake pressure 100 kPa
		arrnBrakeP_100(nHighestNumber) = fnCalculate_Br_Po(0.6, 0.6, nBrake_diam, _
			nCalc_Diam, nLever, gTyre_Radie, gTyre_Factor)
		
		''Calculate brake power for brake pressure 200 kPa
		arrnBrakeP_200(nHighestNumber) = fnCalculate_Br_Po(1.6, 0.6, nBrake_diam, _
			nCalc_Diam, nLever, gTyre_Radie, gTyre_Factor)
		
		''Calculate brake power for brake pressure 300 kPa
		arrnBrakeP_300(nHighestNumber) = fnCalculate_Br_Po(2.6, 0.6, nBrake_diam, _
			nCalc_Diam, nLever, gTyre_Radie, gTyre_Factor)
		
		'                                                 Calculate brake power for brake pressure 450 kPa
		arrnBrakeP_450(nHighestNumber) = fnCalculate_Br_Po(4.1, 0.6, nBrake_diam, _
			nCalc_Diam, nLever, gTyre_Radie, gTyre_Factor)
		
	End Sub
	
	''' <summary>
	''' Loads the axle, tyre and driver-axle data for the current product and driver into
	''' frmBrakeAxle, one table at a time: open, load, close, then the next table. A failed load
	''' shows a message and ends the program, so the caller only continues once all three have
	''' loaded.
	''' </summary>
	Sub subFillBrakeAxlefrm()
		
		Call subClearlst_BrakeAxlefrm()
		
		Dim strDatabase As String
		
		strDatabase = "Brake"
		If fnOpenDatabase(strDatabase, 0, 0, 0) = False Then
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			End
		End If
		
		' Login to the Tabell Vehicle_Axle_Brake
		Call TBOpenVehicle_Axle_Brake()
		
		If fnGetTb_Vehicle_Axle_Brake_Rest(globstrVehicle_Driver, globstrProduct, globstrISO939, 1) = True Then
			
			Call TBCloseVehicle_Axle_Brake()
			
			'   Login to the table Tyre
			Call TBOpen_Tyre()
			
			' nFORM is not declared in this routine, so this sets the shared variable to 1 before
			' the tyre load.
			nFORM = 1
			If fnGetTB_Tyre(nFORM) = True Then
				Call TBClose_Tyre()
				
				Call TBOpenVehicle_Driver()
				
				If fnGetTB_Driver_AxleNO() = True Then
					Call TBCloseVehicle_Driver()
				Else
					Msg = globarrstrInfoTexts(175)
					System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
					System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
					End
				End If
			Else
				Msg = globarrstrInfoTexts(175) & " Tyre table  Program terminated."
				System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
				End
			End If
		Else
			
			Msg = globarrstrInfoTexts(175) & "  Vehicle_Axle_Brake table "
			System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk)
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			End
		End If
	End Sub
	
	''' <summary>
	''' Sets every caption on frmBrakeAxle from the loaded texts, so globarrstrInfoTexts must
	''' already be filled.
	''' </summary>
	Sub subFillScreenBrakeAxle()
		frmBrakeAxle.DefInstance.cmdContinue.Text = globarrstrInfoTexts(17)
		frmBrakeAxle.DefInstance.cmdExit.Text = globarrstrInfoTexts(215)
		frmBrakeAxle.DefInstance.lblHeader.Text = globarrstrInfoTexts(20)
		frmBrakeAxle.DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
		frmBrakeAxle.DefInstance.lblMessage1.Text = globarrstrInfoTexts(21)
		frmBrakeAxle.DefInstance.lblType.Text = globarrstrInfoTexts(23)
		frmBrakeAxle.DefInstance.lblAxle.Text = globarrstrInfoTexts(36)
		frmBrakeAxle.DefInstance.lblBrake.Text = globarrstrInfoTexts(84)
		frmBrakeAxle.DefInstance.lblLever.Text = globarrstrInfoTexts(26)
		frmBrakeAxle.DefInstance.lblBrDiam.Text = globarrstrInfoTexts(83)
		frmBrakeAxle.DefInstance.frBrake.Text = globarrstrInfoTexts(64)
		frmBrakeAxle.DefInstance.frTyre.Text = globarrstrInfoTexts(56)
		frmBrakeAxle.DefInstance.lblDiam.Text = globarrstrInfoTexts(29)
		frmBrakeAxle.DefInstance.lblRadie.Text = globarrstrInfoTexts(30)
		frmBrakeAxle.DefInstance.frChType.Text = globarrstrInfoTexts(51)
		frmBrakeAxle.DefInstance.frAxelNo.Text = globarrstrInfoTexts(27)
		frmBrakeAxle.DefInstance.fraDriver.Text = globarrstrInfoTexts(240)
	End Sub
	
	''' <summary>
	''' Sets the frmBrakePow captions. The B columns and the R columns share text indexes 42 to 45,
	''' so both rows of pressure headers read the same.
	''' </summary>
	Sub subFillScreenBrakePow()
		frmBrakePow.DefInstance.cmdExit.Text = globarrstrInfoTexts(17)
		frmBrakePow.DefInstance.cmdChange.Text = globarrstrInfoTexts(91)
		frmBrakePow.DefInstance.cmdLaw.Text = globarrstrInfoTexts(211)
		frmBrakePow.DefInstance.lblHeader.Text = globarrstrInfoTexts(34)
		frmBrakePow.DefInstance.lblNo.Text = globarrstrInfoTexts(41)
		frmBrakePow.DefInstance.lblNo1.Text = globarrstrInfoTexts(41)
		frmBrakePow.DefInstance.lblNo2.Text = globarrstrInfoTexts(41)
		frmBrakePow.DefInstance.frTyre.Text = globarrstrInfoTexts(56)
		frmBrakePow.DefInstance.frAxle.Text = globarrstrInfoTexts(22)
		frmBrakePow.DefInstance.frBrake.Text = globarrstrInfoTexts(37)
		frmBrakePow.DefInstance.frRetard.Text = globarrstrInfoTexts(38)
		frmBrakePow.DefInstance.lblType.Text = globarrstrInfoTexts(23)
		frmBrakePow.DefInstance.lblAxle.Text = globarrstrInfoTexts(36)
		frmBrakePow.DefInstance.lblCyl.Text = globarrstrInfoTexts(25)
		frmBrakePow.DefInstance.lblLever.Text = globarrstrInfoTexts(26)
		frmBrakePow.DefInstance.lblDiam.Text = globarrstrInfoTexts(29)
		frmBrakePow.DefInstance.lblRadie.Text = globarrstrInfoTexts(30)
		frmBrakePow.DefInstance.lblB100.Text = globarrstrInfoTexts(42)
		frmBrakePow.DefInstance.lblB200.Text = globarrstrInfoTexts(43)
		frmBrakePow.DefInstance.lblB300.Text = globarrstrInfoTexts(44)
		frmBrakePow.DefInstance.lblB450.Text = globarrstrInfoTexts(45)
		frmBrakePow.DefInstance.lblR100.Text = globarrstrInfoTexts(42)
		frmBrakePow.DefInstance.lblR200.Text = globarrstrInfoTexts(43)
		frmBrakePow.DefInstance.lblR300.Text = globarrstrInfoTexts(44)
		frmBrakePow.DefInstance.lblR450.Text = globarrstrInfoTexts(45)
		frmBrakePow.DefInstance.lblWeight.Text = globarrstrInfoTexts(39)
		frmBrakePow.DefInstance.fraDriver.Text = globarrstrInfoTexts(240)
		frmBrakePow.DefInstance.frChType.Text = globarrstrInfoTexts(51)
		
	End Sub
	
	''' <summary>
	''' Called from fnInitiateProgram after the text load succeeds, before Main shows frmBromSta.
	''' </summary>
	Sub subFillScreenBromSta()
		
		frmBromSta.DefInstance.cmdVehicle.Text = globarrstrInfoTexts(2)
		frmBromSta.DefInstance.cmdTrailer.Text = globarrstrInfoTexts(3)
		frmBromSta.DefInstance.cmdEvaluate.Text = globarrstrInfoTexts(4)
		frmBromSta.DefInstance.cmdTables.Text = globarrstrInfoTexts(5)
		frmBromSta.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)
		frmBromSta.DefInstance.cmdSavePrn.Text = globarrstrInfoTexts(249)
		frmBromSta.DefInstance.lblInfo.Text = globarrstrInfoTexts(7)
		frmBromSta.DefInstance.lblHeader.Text = globarrstrInfoTexts(1)
		
	End Sub
	
	''' <summary>
	''' Captions for the vehicle-type form, set by SubVehicleClick once the product data has loaded.
	''' </summary>
	Sub subFillScreenVehicleType()
		frmVehicleType.DefInstance.cmdContinue.Text = globarrstrInfoTexts(17)
		frmVehicleType.DefInstance.cmdExit.Text = globarrstrInfoTexts(215)
		frmVehicleType.DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
		frmVehicleType.DefInstance.frVehicle.Text = globarrstrInfoTexts(18)
		frmVehicleType.DefInstance.fraTypeProd.Text = globarrstrInfoTexts(14)
		frmVehicleType.DefInstance.lblHeader.Text = globarrstrInfoTexts(13)
		frmVehicleType.DefInstance.fraAxle.Text = globarrstrInfoTexts(15)
	End Sub
	
	''' <summary>
	''' Adds one retard value to the list for pressure column no and keeps it in the matching
	''' arrgSumRet variable, which subWriteVehicle saves. Format "Fixed" shows two decimals, so
	''' 3.456 appears as 3.46; a no outside 1 to 4 is ignored.
	''' </summary>
	Sub subFillSumRetard_Veh(ByVal nSumRet_no As Single, ByVal no As Short)
		If no = 1 Then
			frmBrakePow.DefInstance.lstR100.Items.Add(Format(nSumRet_no, "Fixed"))
			arrgSumRet_100 = nSumRet_no
		ElseIf no = 2 Then 
			frmBrakePow.DefInstance.lstR200.Items.Add(Format(nSumRet_no, "Fixed"))
			arrgSumRet_200 = nSumRet_no
		ElseIf no = 3 Then 
			frmBrakePow.DefInstance.lstR300.Items.Add(Format(nSumRet_no, "Fixed"))
			arrgSumRet_300 = nSumRet_no
		ElseIf no = 4 Then 
			frmBrakePow.DefInstance.lstR450.Items.Add(Format(nSumRet_no, "Fixed"))
			arrgSumRet_450 = nSumRet_no
		End If
	End Sub
	
	''' <summary>
	''' Sets globstrVehicle_Driver to the list box's Text, which is the selected item's text,
	''' whenever any item is selected; with no selection the global stays unchanged.
	''' </summary>
	Sub subHandleChoicefr_Axle()
		Dim i As Short
		
		For i = 0 To frmVehicleType.DefInstance.lstAxleNo.Items.Count - 1
			If frmVehicleType.DefInstance.lstAxleNo.GetSelected(i) Then
				globstrVehicle_Driver = frmVehicleType.DefInstance.lstAxleNo.Text
			End If
		Next 
	End Sub
	
	''' <summary>
	''' Restores the normal cursor and enables the timer on frmBrakeAxle with a 50 ms interval.
	''' </summary>
	Sub subInitBrakeAxle_time()
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		frmBrakeAxle.DefInstance.Timer1.Interval = 50
		frmBrakeAxle.DefInstance.Timer1.Enabled = True
	End Sub
	
	''' <summary>
	''' Fills the frmBrakePow columns from rows 1 to nHighestNumber and writes the four column
	''' totals to lblS100 to lblS450. Str gives positive numbers a leading space, so 7172 becomes "
	''' 7172", which Val ignores when subCalc_Ret_Veh reads it. The lists must be empty beforehand
	''' because items are only added; with no rows, every total is 0.
	''' </summary>
	Sub subInitiateBrake_Power()
		
		frmBrakePow.DefInstance.Timer1.Interval = 50
		frmBrakePow.DefInstance.Timer1.Enabled = True
		
		Dim nCount As Short
		Dim nSum_Brake_100 As Single
		Dim nSum_Brake_200 As Single
		Dim nSum_Brake_300 As Single
		Dim nSum_Brake_450 As Single
		
		nSum_Brake_100 = 0
		nSum_Brake_200 = 0
		nSum_Brake_300 = 0
		nSum_Brake_450 = 0
		
		For nCount = 1 To nHighestNumber
			frmBrakePow.DefInstance.lstType.Items.Add(arrstrType(nCount))
			frmBrakePow.DefInstance.lstAxle.Items.Add(arrstrTerm(nCount))
			frmBrakePow.DefInstance.lstCyl.Items.Add(Str(arrnBrake_cyl(nCount)))
			frmBrakePow.DefInstance.lstLever.Items.Add(Str(arrnLever(nCount)))
			frmBrakePow.DefInstance.lstDiam.Items.Add(arrstrTyre_diam(nCount))
			frmBrakePow.DefInstance.lstRadie.Items.Add(Str(arrgTyre_radie(nCount)))
			frmBrakePow.DefInstance.lstB100.Items.Add(Str(arrnBrakeP_100(nCount)))
			nSum_Brake_100 = nSum_Brake_100 + arrnBrakeP_100(nCount)
			frmBrakePow.DefInstance.lstB200.Items.Add(Str(arrnBrakeP_200(nCount)))
			nSum_Brake_200 = nSum_Brake_200 + arrnBrakeP_200(nCount)
			frmBrakePow.DefInstance.lstB300.Items.Add(Str(arrnBrakeP_300(nCount)))
			nSum_Brake_300 = nSum_Brake_300 + arrnBrakeP_300(nCount)
			frmBrakePow.DefInstance.lstB450.Items.Add(Str(arrnBrakeP_450(nCount)))
			nSum_Brake_450 = nSum_Brake_450 + arrnBrakeP_450(nCount)
			' Three row-number columns are filled so that each group of lists synced by
			' subTimerEvent_Pow has its own number column.
			frmBrakePow.DefInstance.lstNo.Items.Add(Str(nCount))
			frmBrakePow.DefInstance.lstNo1.Items.Add(Str(nCount))
			frmBrakePow.DefInstance.lstNo2.Items.Add(Str(nCount))
		Next 
		
		frmBrakePow.DefInstance.lblS100.Text = Str(nSum_Brake_100)
		frmBrakePow.DefInstance.lblS200.Text = Str(nSum_Brake_200)
		frmBrakePow.DefInstance.lblS300.Text = Str(nSum_Brake_300)
		frmBrakePow.DefInstance.lblS450.Text = Str(nSum_Brake_450)
	End Sub
	
	''' <summary>
	''' Moves on to the next axle: raises nIndAxle and shows it in lblNo, which subChangeSelection
	''' reads back. Disabling the timer before enabling it again restarts its 50 ms countdown. Any
	''' existing brake and tyre selections are applied again with SetSelected.
	''' </summary>
	Sub subInitiateBrakeAxle()
		nIndAxle = nIndAxle + 1
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		frmBrakeAxle.DefInstance.lblNo.Text = CStr(nIndAxle)
		frmBrakeAxle.DefInstance.lblChosType.Text = globstrProduct
		frmBrakeAxle.DefInstance.lblDriver.Text = globstrVehicle_Driver
		frmBrakeAxle.DefInstance.Timer1.Enabled = False
		frmBrakeAxle.DefInstance.Timer1.Interval = 50
		frmBrakeAxle.DefInstance.Timer1.Enabled = True
		
		Dim nSelect As Short
		
		If frmBrakeAxle.DefInstance.lstBrDiam.SelectedIndex >= 0 Then
			nSelect = frmBrakeAxle.DefInstance.lstBrDiam.SelectedIndex
			frmBrakeAxle.DefInstance.lstBrDiam.SetSelected(nSelect, True)
		End If
		If frmBrakeAxle.DefInstance.lstRadie.SelectedIndex >= 0 Then
			nSelect = frmBrakeAxle.DefInstance.lstRadie.SelectedIndex
			frmBrakeAxle.DefInstance.lstRadie.SetSelected(nSelect, True)
		End If
		
	End Sub
	
	''' <summary>
	''' If the product list already has a selection, it is moved to the first product; if nothing is
	''' selected, the list is left alone.
	''' </summary>
	Sub subInitiateVehicleType()
		If frmVehicleType.DefInstance.lstProd.SelectedIndex >= 0 Then
			frmVehicleType.DefInstance.lstProd.SetSelected(0, True)
		End If
	End Sub
	
	''' <summary>
	''' Stores the selected axle, then either waits for the next axle or, after the last one, builds
	''' the power form and asks for the weight. Example with globnDriver_AxleNo = 2: the first
	''' Continue stores row 1 and nIndAxle becomes 2, so the axle form stays; the second stores row
	''' 2, nIndAxle becomes 3 and the power form opens. If nIndAxle is already above the count,
	''' nothing happens.
	''' </summary>
	Sub subNewSelection()
		frmBrakeAxle.DefInstance.Timer1.Enabled = False
		If nIndAxle <= globnDriver_AxleNo Then
			Call subFillArrayAxle_brake()
			Call subInitiateBrakeAxle()
			If nIndAxle <= globnDriver_AxleNo Then
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
				frmBrakeAxle.DefInstance.cmdContinue.Focus()
				frmBrakeAxle.DefInstance.Show()
				Exit Sub
			End If
			Call subClearlst_BraPowVeh()
			Call subInitiateBrake_Power()
			Call subFillScreenBrakePow()
			Call subFill_text_frmWeight()
			globChoiceMade = True
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			frmBrakePow.DefInstance.Show()
			frmBrakePow.DefInstance.cmdExit.Focus()
			' The weight box is emptied so an earlier entry is not reused. The retard lists stay
			' empty until subCont_Click_frmWeight accepts a weight.
			frmWeight.DefInstance.tbWeight.Text = ""
			UTIL.subShowDialog(frmWeight.DefInstance)
			frmBrakeAxle.DefInstance.Timer1.Enabled = False
			frmBrakeAxle.DefInstance.Hide()
		End If
	End Sub
	

	''' <summary>
	''' Splits the name at the first dot: "ABC123.VEH" gives "ABC123" and "VEH" and fills the
	''' vehicle globals. Only an exact upper-case VEH or TRA extension stores anything, so
	''' "A.B.VEH", whose extension comes out as "B.VEH", is ignored. A name without a dot makes nPos
	''' 0, and Left with length -1 raises an error.
	''' </summary>
	Sub subSaveFileName(ByVal strFileName As String, ByVal strDescrip As String)
		' This function is mainly used for copying. It splits the filename
		'  after it has queried for input of the filenas in a dialog.
		'*********************************************************
		Dim nPos As Short '  Position in file name where separation is to take place
		Dim sFname As String '  File name firt part
		Dim sFext As String   '  File name extension
		
		nPos = InStr(strFileName, ".")
		sFname = Left(strFileName, nPos - 1)
		sFext = Right(strFileName, Len(strFileName) - nPos)
		If sFext = "VEH" Then
			globstrRegNo = sFname
			globstrRegNo_Ext = sFext
			globstrDescr_Veh = Trim(strDescrip)
		End If
		If sFext = "TRA" Then
			globstrRegNo_Tra = sFname
			globstrRegNo_Ext_Tra = sFext
			globstrDescr_Tra = Trim(strDescrip)
		End If
	End Sub
	
	''' <summary>
	''' Keeps the parallel lists on frmBrakeAxle on the same row. The selection and scroll position
	''' of lstBrDiam are copied to the lever, cylinder, axle and type lists, and those of lstRadie
	''' to lstDiam. Only lstLever or lstDiam is compared, standing in for its group, so the lists
	''' are rewritten only when the leading list has moved; a selection of -1 is copied as well,
	''' which clears the others.
	''' </summary>
	Sub subTimer1Event()
		Dim nSaveNo As Short
		nSaveNo = frmBrakeAxle.DefInstance.lstBrDiam.SelectedIndex
		If frmBrakeAxle.DefInstance.lstLever.SelectedIndex <> nSaveNo Then
			frmBrakeAxle.DefInstance.lstLever.SelectedIndex = nSaveNo
			frmBrakeAxle.DefInstance.lstCyl.SelectedIndex = nSaveNo
			frmBrakeAxle.DefInstance.lstAxle.SelectedIndex = nSaveNo
			frmBrakeAxle.DefInstance.lstType.SelectedIndex = nSaveNo
		End If
		nSaveNo = frmBrakeAxle.DefInstance.lstBrDiam.TopIndex
		If nSaveNo <> frmBrakeAxle.DefInstance.lstLever.TopIndex Then
			frmBrakeAxle.DefInstance.lstLever.TopIndex = nSaveNo
			frmBrakeAxle.DefInstance.lstCyl.TopIndex = nSaveNo
			frmBrakeAxle.DefInstance.lstAxle.TopIndex = nSaveNo
			frmBrakeAxle.DefInstance.lstType.TopIndex = nSaveNo
		End If
		
		nSaveNo = frmBrakeAxle.DefInstance.lstRadie.SelectedIndex
		If frmBrakeAxle.DefInstance.lstDiam.SelectedIndex <> nSaveNo Then
			frmBrakeAxle.DefInstance.lstDiam.SelectedIndex = nSaveNo
		End If
		nSaveNo = frmBrakeAxle.DefInstance.lstRadie.TopIndex
		If nSaveNo <> frmBrakeAxle.DefInstance.lstDiam.TopIndex Then
			frmBrakeAxle.DefInstance.lstDiam.TopIndex = nSaveNo
		End If
	End Sub
	
	''' <summary>
	''' Does the same syncing on frmBrakePow in three groups. lstLever leads lstNo, lstType, lstAxle
	''' and lstCyl; lstRadie leads lstDiam and lstNo1; lstB450 leads lstNo2 and lstB100 to lstB300.
	''' In each group one follower is checked as the marker for the rest.
	''' </summary>
	Sub subTimerEvent_Pow()
		Dim nSaveNo As Short
		nSaveNo = frmBrakePow.DefInstance.lstLever.SelectedIndex
		If frmBrakePow.DefInstance.lstNo.SelectedIndex <> nSaveNo Then
			
			frmBrakePow.DefInstance.lstNo.SelectedIndex = nSaveNo
			frmBrakePow.DefInstance.lstType.SelectedIndex = nSaveNo
			frmBrakePow.DefInstance.lstAxle.SelectedIndex = nSaveNo
			frmBrakePow.DefInstance.lstCyl.SelectedIndex = nSaveNo
		End If
		
		nSaveNo = frmBrakePow.DefInstance.lstLever.TopIndex
		If nSaveNo <> frmBrakePow.DefInstance.lstNo.TopIndex Then
			frmBrakePow.DefInstance.lstNo.TopIndex = nSaveNo
			frmBrakePow.DefInstance.lstType.TopIndex = nSaveNo
			frmBrakePow.DefInstance.lstAxle.TopIndex = nSaveNo
			frmBrakePow.DefInstance.lstCyl.TopIndex = nSaveNo
		End If
		
		nSaveNo = frmBrakePow.DefInstance.lstRadie.SelectedIndex
		If frmBrakePow.DefInstance.lstDiam.SelectedIndex <> nSaveNo Then
			frmBrakePow.DefInstance.lstDiam.SelectedIndex = nSaveNo
			frmBrakePow.DefInstance.lstNo1.SelectedIndex = nSaveNo
		End If
		nSaveNo = frmBrakePow.DefInstance.lstRadie.TopIndex
		If nSaveNo <> frmBrakePow.DefInstance.lstNo1.TopIndex Then
			frmBrakePow.DefInstance.lstNo1.TopIndex = nSaveNo
			frmBrakePow.DefInstance.lstDiam.TopIndex = nSaveNo
		End If
		
		nSaveNo = frmBrakePow.DefInstance.lstB450.SelectedIndex
		If frmBrakePow.DefInstance.lstNo2.SelectedIndex <> nSaveNo Then
			frmBrakePow.DefInstance.lstNo2.SelectedIndex = nSaveNo
			frmBrakePow.DefInstance.lstB100.SelectedIndex = nSaveNo
			frmBrakePow.DefInstance.lstB200.SelectedIndex = nSaveNo
			frmBrakePow.DefInstance.lstB300.SelectedIndex = nSaveNo
		End If
		
		nSaveNo = frmBrakePow.DefInstance.lstB450.TopIndex
		If nSaveNo <> frmBrakePow.DefInstance.lstNo2.TopIndex Then
			frmBrakePow.DefInstance.lstNo2.TopIndex = nSaveNo
			frmBrakePow.DefInstance.lstB100.TopIndex = nSaveNo
			frmBrakePow.DefInstance.lstB200.TopIndex = nSaveNo
			frmBrakePow.DefInstance.lstB300.TopIndex = nSaveNo
		End If
	End Sub
	
	''' <summary>
	''' Replaces brake.mdb with brake.tmp while keeping the rows of the files table. If brake.mdb
	''' exists, all its files rows are copied into three arrays, the old database is closed and
	''' deleted, brake.tmp is renamed, and the saved rows are appended to the files table of the new
	''' database; otherwise brake.tmp is only renamed. The read must finish and both objects must be
	''' closed before Kill, and Kill has to come before Rename, which fails when the target name
	''' already exists.
	''' </summary>
	Sub subUpgradeFromPreviousDatabase()
		' Upgrade from previous Database
		
		Dim dbs As DAO.Database
		Dim rsFiles As DAO.Recordset
		Dim intFiles As Short
		Dim intCopyFiles As Short
		Dim sFile As String
		Dim sDescription As String
		Dim sVTCOwner As String
		Dim dbe As DAO.DBEngine
		dbe = New DAO.DBEngine
		
		Dim arrFiles() As String
		Dim arrDesc() As String
		Dim arrVTCOwner() As String
		
		intFiles = 0
		
		Dim db_path_trucks_brake As String
		Dim db_file_trucks_brake As String
		
		Dim sCommonAppData As String
		sCommonAppData = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
		
		db_path_trucks_brake = sCommonAppData & "\Tech Tool\Toolbox\Brake\"
		
		db_file_trucks_brake = db_path_trucks_brake & "\brake.mdb"
		If fnDoesFileExist(db_file_trucks_brake) Then
			dbs = dbe.OpenDatabase(db_path_trucks_brake & "\brake.mdb", False, False, ";pwd=<password>")
			
			rsFiles = dbs.OpenRecordset("files")
			
			With rsFiles
				
				Do While Not .EOF
					
					' intFiles is raised before ReDim, so rows fill indexes 1 to intFiles and
					' index 0 stays empty; with three rows, each array ends with upper bound 3.
					intFiles = intFiles + 1
					sFile = .Fields("filename").Value
					sDescription = .Fields("description").Value
					sVTCOwner = .Fields("vtc_owner").Value
					ReDim Preserve arrFiles(intFiles)
					ReDim Preserve arrDesc(intFiles)
					ReDim Preserve arrVTCOwner(intFiles)
					arrFiles(intFiles) = sFile
					arrDesc(intFiles) = sDescription
					arrVTCOwner(intFiles) = sVTCOwner
					.MoveNext()
				Loop 
				
			End With
			
			rsFiles.Close()
			dbs.Close()
			
			Kill(db_path_trucks_brake & "\brake.mdb")
			Rename(db_path_trucks_brake & "\brake.tmp", db_path_trucks_brake & "\brake.mdb")
			dbs = dbe.OpenDatabase(db_path_trucks_brake & "\brake.mdb", False, False, ";pwd=<password>")
			
			rsFiles = dbs.OpenRecordset("files")
			
			With rsFiles
				
				' With no rows, intFiles is 0 and nothing is appended.
				For intCopyFiles = 1 To intFiles
					.AddNew()
					'Copy the values from the arrays to the database records.
					.Fields("filename").Value = arrFiles(intCopyFiles)
					.Fields("description").Value = arrDesc(intCopyFiles)
					.Fields("vtc_owner").Value = arrVTCOwner(intCopyFiles)
					.Update()
				Next 
				
			End With
			
			rsFiles.Close()
			dbs.Close()
			arrFiles = Nothing
			arrDesc = Nothing
			arrVTCOwner = Nothing
			
		Else
			Rename(db_path_trucks_brake & "\brake.tmp", db_path_trucks_brake & "\brake.mdb")
			
		End If
		
	End Sub
	'**********************************************************************
	' This sub handles the vehicle Click event.
	'**********************************************************************
	Sub SubVehicleClick()
		
		' nFunction 0 makes Continue on the axle form add axles through subNewSelection rather
		' than change one.
		nEvent = 2
		nFunction = 0
		globnPrePressIndex = 0
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		frmVehicleType.DefInstance.lstProd.Items.Clear()
		frmVehicleType.DefInstance.lstAxleNo.Items.Clear()
		
		' Form code 3 is passed to the product and driver loads; fnInitiateVehProd ends the
		' program itself if a load fails.
		If fnInitiateVehProd(3) = True Then
			Call subInitiateVehicleType()
			Call subFillScreenVehicleType()
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			frmBromSta.DefInstance.Hide()
			frmVehicleType.DefInstance.Show()
		Else
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			Msg = globarrstrInfoTexts(176)
			System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
			End
		End If
	End Sub
	
	''' <summary>
	''' Writes the trailer data to file_path plus the given name. The layout is a header line, a
	''' line with the four retard totals, then two lines per trailer axle: first the inputs, then
	''' the four brake values. WriteLine separates fields with commas and quotes strings, so the
	''' field order is the file layout. On an error, FileErrors decides: 0 retries the failing
	''' statement with Resume, and any other result closes the file and returns.
	''' </summary>
	Sub subWriteTrailer(ByVal strFileName As String)
		Dim nCount As Short
		Dim nFilehandle As Short
		Dim ERRdir As Short
		
		
		nFilehandle = FreeFile
		strFileName = file_path & strFileName
		
		On Error GoTo L0
		' OpenMode.Output creates the file or truncates an existing one.
		FileOpen(nFilehandle, strFileName, OpenMode.Output)
		
		WriteLine(nFilehandle, globnAxnoTra, globnWeightTra, globstrISO939)
		
		WriteLine(nFilehandle, arrgSumRet_100_Tra, arrgSumRet_200_Tra, arrgSumRet_300_Tra, arrgSumRet_450_Tra)
		
		nCount = 1
		For nCount = 1 To nHighestNum_Tra
			WriteLine(nFilehandle, arrstrType_Tra(nCount), arrnBrakeDiam_Tra(nCount), arrnBrake_cyl_Tra(nCount), arrnLever_Tra(nCount), arrstrTyre_diam_Tra(nCount), arrgTyre_radie_Tra(nCount), arrnTyre_factor_Tra(nCount))
			
			WriteLine(nFilehandle, arrnBrakeP_100_Tra(nCount), arrnBrakeP_200_Tra(nCount), arrnBrakeP_300_Tra(nCount), arrnBrakeP_450_Tra(nCount))
		Next 
		
		FileClose(nFilehandle)
		Exit Sub
L0: 
		ERRdir = FileErrors(Err.Number)
		Select Case ERRdir
			Case 0
				Resume
		End Select
		FileClose(nFilehandle)
		nFilehandle = 0
	End Sub
	
	''' <summary>
	''' Writes the same layout for the vehicle from the arrays without the _Tra suffix. Each axle's
	''' input line also carries arrstrTerm after the brake diameter, so its column order differs
	''' from the trailer file. With two axles the file has 2 + 2×2 = 6 lines.
	''' </summary>
	Sub subWriteVehicle(ByVal strFileName As String)
		Dim nCount As Short
		Dim nFilehandle As Short
		Dim ERRdir As Short
		
		nFilehandle = FreeFile
		strFileName = file_path & strFileName
		
		On Error GoTo L0
		FileOpen(nFilehandle, strFileName, OpenMode.Output)
		
		' Header line: driver, product, axle count, weight and globstrISO939.
		WriteLine(nFilehandle, globstrVehicle_Driver, globstrProduct, globnDriver_AxleNo, globnWeightVeh, globstrISO939)
		
		WriteLine(nFilehandle, arrgSumRet_100, arrgSumRet_200, arrgSumRet_300, arrgSumRet_450)
		
		nCount = 1
		For nCount = 1 To nHighestNumber
			WriteLine(nFilehandle, arrstrType(nCount), arrnBrakeDiam(nCount), arrstrTerm(nCount), arrnBrake_cyl(nCount), arrnLever(nCount), arrstrTyre_diam(nCount), arrgTyre_radie(nCount), arrnTyre_factor(nCount))
			
			WriteLine(nFilehandle, arrnBrakeP_100(nCount), arrnBrakeP_200(nCount), arrnBrakeP_300(nCount), arrnBrakeP_450(nCount))
		Next 
		
		FileClose(nFilehandle)
		Exit Sub
' This label is reached only when an error occurs. When FileErrors returns 0, Resume
' retries the statement that failed.
L0: 
		ERRdir = FileErrors(Err.Number)
		Select Case ERRdir
			Case 0
				Resume
		End Select
		FileClose(nFilehandle)
		nFilehandle = 0
	End Sub
End Module
