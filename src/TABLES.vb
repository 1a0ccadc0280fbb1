''' <summary>
''' Runs the table-maintenance screens. Each listing routine opens the "Brake" database through
''' fnOpenDatabase, opens one table, loads it into a form's list boxes, closes the table and swaps
''' the visible form. An add routine checks the input, opens the database with nReadOnly -1, adds
''' the row, closes the table and reruns the matching tab routine to rebuild the lists. A delete
''' takes two steps: a subDel_ routine seeks the selected row and, on a hit, leaves the table open
''' and shows a confirmation form, after which the _Rec or _Record routine deletes and reloads, or
''' the subNo_ routine closes and returns. Parallel list boxes are kept in step by a 50 ms Timer1,
''' and failures to open the database or load a table mostly end the process with End.
''' </summary>
Module TABLES
	'******************************************************************************
	Function fnInitiateTabVehProd(ByVal nFORM As Short) As Short

		' Opens the database, loads the product table for the form code in nFORM and closes it
		' again. The only value returned is -1, because the failure branch ends the process
		' instead of returning. subProductTab_Click passes 9 as nFORM.
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short
		Dim ok As Boolean

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		' Routines that only list rows pass nReadOnly 0. Routines that add or delete rows pass -1.
		nReadOnly = 0
		' A 0 from fnOpenDatabase counts as fatal: the cursor is reset and End stops the whole
		' application, so no later line runs without an open database.
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		' The table must be open before fnGetTb_Vehicle_Prod runs. On success it is closed at
		' once, so the table stays closed while the form is on screen.
		TBOpenVehicle_Prod() 'open

		'Search
		ok = fnGetTb_Vehicle_Prod(globstrISO939, nFORM)
		If ok Then
			TBCloseVehicle_Prod()
			fnInitiateTabVehProd = -1
		Else
			' Message text 176 is shown with the table name appended, and the process then ends.
			MessageBox.Show(globarrstrInfoTexts(176) & " Vehicle_Prod table ",
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Stop)
			Cursor.Current = Cursors.Default
			End
		End If

	End Function
	'***************************************************************************
	Function fnInitiateTabVehAxle(ByVal nFORM As Short) As Boolean

		' Follows the same open, load and close sequence as fnInitiateTabVehProd, but for the
		' driver table and with a Boolean result. True is the only value returned, because failure
		' ends the process. subDriverTab_Click passes 10 as nFORM.
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short
		Dim ok As Boolean

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = 0
		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		' The driver table is opened here and closed only on the success branch below.
		TBOpenVehicle_Driver() 'open

		'Search
		ok = fnGetTb_Vehicle_Driver(nFORM)
		If ok Then
			TBCloseVehicle_Driver()
			fnInitiateTabVehAxle = True
		Else
			MessageBox.Show(globarrstrInfoTexts(176) & " Vehicle_Driver  table ",
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Stop)
			Cursor.Current = Cursors.Default
			End
		End If

	End Function
	'**************************************************************************
	Sub subVehTab_Click()

		' Prepares frmTabVehType: captions first, then both of its lists are emptied, then the
		' product rows are loaded with form code 4.
		Cursor.Current = Cursors.WaitCursor

		'******************
		subFillText_VehicleType()

		'******************
		subClearFields_VehType()

		' On -1 the product selection is reset by subInitiateVehType_Tab and frmVehMenu is swapped
		' for frmTabVehType. Any other result shows text 176 and ends the process.
		If fnInitiateVehProd(4) = -1 Then
			'int tab and show
			subInitiateVehType_Tab()
			Cursor.Current = Cursors.Default
			frmVehMenu.DefInstance.Hide()
			frmTabVehType.DefInstance.Show()
		Else
			Cursor.Current = Cursors.Default
			MessageBox.Show(globarrstrInfoTexts(176),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Stop)
			End
		End If

	End Sub
	'*************************************************************************
	Sub subVehicleMenuTab_Click()

		' Fills the vehicle menu captions before showing it, then hides the table menu it was
		' opened from.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_VehMenu()

		Cursor.Current = Cursors.Default
		frmVehMenu.DefInstance.Show()
		frmTabMenu.DefInstance.Hide()

	End Sub

	'**************************************************************************
	Sub subDriverTab_Click()

		Dim ok As Boolean

		' Captions are set and lstAxleNo is emptied before the load, so each visit starts from an
		' empty axle list. That includes the reload done after subAdd_VehicleAxle.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_VehicleAxle()

		'clear old
		frmVehAxle.DefInstance.lstAxleNo.Items.Clear()

		' Form code 10 tells the driver load where to put its rows. A False result is handled
		' below, although fnInitiateTabVehAxle ends the process itself on failure.
		ok = fnInitiateTabVehAxle(10)
		If ok = True Then
			frmVehMenu.DefInstance.Hide()
			Cursor.Current = Cursors.Default
			frmVehAxle.DefInstance.Show()
		Else
			Cursor.Current = Cursors.Default
			MessageBox.Show(globarrstrInfoTexts(176),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Stop)
			End
		End If

	End Sub
	'**************************************************************************
	Sub subTyreTab_Click()

		Dim ok As Boolean
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' Loads the vehicle tyre table into frmTabTyre. The steps run in this order: captions,
		' database open, table open, lists emptied, load with form code 7, table close, sync timer
		' started, frmTabMenu swapped for frmTabTyre.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_Tyre()

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = 0
		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		' subClearlstTyre empties the three parallel tyre lists, so the load starts from empty
		' lists.
		TBOpen_Tyre() 'open

		'******************
		subClearlstTyre()

		' nFORM is not declared in this method, so the assignment sets a variable that lives
		' beyond this call. Other routines overwrite it with their own form codes.
		nFORM = 7 'Where Files shall be displayed
		ok = fnGetTB_Tyre(nFORM)
		' The table is closed before subInitiateTyre_Tab starts Timer1, so the timer never runs
		' against an open tyre table from this path.
		If ok Then
			TBClose_Tyre()
			'int tab and show
			subInitiateTyre_Tab()
			Cursor.Current = Cursors.Default
			frmTabTyre.DefInstance.Show()
			frmTabMenu.DefInstance.Hide()

		Else
			' A failed load shows text 175 and ends the process, leaving the tyre table open.
			MessageBox.Show(globarrstrInfoTexts(175),
				" ", MessageBoxButtons.OK, MessageBoxIcon.Stop) 'Inga hittades
			Cursor.Current = Cursors.Default
			End

		End If

	End Sub
	'******************************************************************************
	Sub subTyreTraTab_Click()

		Dim ok As Boolean
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' Same sequence as subTyreTab_Click, but for the trailer tyre table. It uses four parallel
		' lists and form code 11 instead of three lists and 7.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_TyreTra()

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = 0
		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		TBOpen_TyreTra() 'open

		'******************
		subClearlstTyreTra()

		' Form code 11 is also used by subDel_TyreTra_Record when it reloads the same lists.
		nFORM = 11 'Where Files shall be displayed
		ok = fnGetTB_TyreTra(nFORM)
		If ok Then
			TBClose_TyreTra()
			'int tab and show
			subInitiateTyreTra_Tab()
			Cursor.Current = Cursors.Default
			frmTabTyreTra.DefInstance.Show()
			frmTabMenu.DefInstance.Hide()

		Else
			MessageBox.Show(globarrstrInfoTexts(175),
				" ", MessageBoxButtons.OK, MessageBoxIcon.Stop) 'Inga hittades
			Cursor.Current = Cursors.Default
			End
		End If

	End Sub
	'*************************************************************************\
	Sub subCont_VehTypeTab_Click()

		Dim nIndex As Short
		Dim strProd As String

		Dim strVehicle_Driver As String
		Dim strVehType As String
		Dim strAxles As String

		' Both a product and an axle entry must be selected. A missing product shows text 181 and
		' a missing axle shows text 182. In either case the cursor is reset and the current form
		' stays up.
		Cursor.Current = Cursors.WaitCursor

		'int text flds
		If frmTabVehType.DefInstance.lstProd.SelectedIndex < 0 Then
			Cursor.Current = Cursors.Default
			MessageBox.Show(globarrstrInfoTexts(181),
				" ", MessageBoxButtons.OK, MessageBoxIcon.Information)
		ElseIf frmTabVehType.DefInstance.lstAxleNo.SelectedIndex < 0 Then
			Cursor.Current = Cursors.Default
			MessageBox.Show(globarrstrInfoTexts(182),
				" ", MessageBoxButtons.OK, MessageBoxIcon.Information)
		Else
			' The selected product row is trimmed and later passed as the product key to
			' subVehicleTypeTab_Click.
			nIndex = frmTabVehType.DefInstance.lstProd.SelectedIndex
			strProd = Trim(frmTabVehType.DefInstance.lstProd.Items(nIndex).ToString)
			frmTabVehicle.DefInstance.lblProd.Text = strVehicle_Driver & " " & strProd

			' The selected axle entry is trimmed. It becomes both lblDriver on frmTabVehicle and
			' the second key for the brake-row load.
			nIndex = frmTabVehType.DefInstance.lstAxleNo.SelectedIndex
			strVehicle_Driver = Trim(frmTabVehType.DefInstance.lstAxleNo.Items(nIndex).ToString)
			frmTabVehicle.DefInstance.lblDriver.Text = strVehicle_Driver

			'*******************
			subFillText_Vehicle()

			'int tab and show
			'******************
			subVehicleTypeTab_Click(strProd, strVehicle_Driver) 'if VehBelt not ok then found in sub
			' subVehicleTypeTab_Click already shows frmTabVehicle on success and ends the process
			' on failure, so these lines run only after a successful load.
			Cursor.Current = Cursors.Default
			frmTabVehicle.DefInstance.Show()
			frmVehicleType.DefInstance.Hide()
		End If

	End Sub
	'*************************************************************************
	Sub subTrailerTab_Click()

		Dim ok As Boolean
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' Loads the trailer brake table into frmTabTrailer. Unlike the tyre and file loads, the
		' search takes globstrISO939 and no form code.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_Trailer()

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = 0

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		'Open and search Tb_Trail_Brake
		TBOpenTrailer_Brake()
		' The table is opened just above and closed only when the search succeeds.
		ok = fnGetTb_Trail_Brake_Tab(globstrISO939)
		If ok Then
			TBCloseTrailer_Brake()
			'int tab and show
			subInitiateTra_Tab()
			Cursor.Current = Cursors.Default
			frmTabTrailer.DefInstance.Show()
			frmTabMenu.DefInstance.Hide()
		Else
			MessageBox.Show(globarrstrInfoTexts(175),
			 " ", MessageBoxButtons.OK, MessageBoxIcon.Stop) 'Inga hittades
			Cursor.Current = Cursors.Default
			End
		End If

	End Sub
	'**************************************************************************
	Sub subTruckTab_Click()

		Dim ok As Boolean
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' Loads the file table into frmTabFiles with form code 6. Both of its parallel lists,
		' lstDescrip and lstRegNo, are emptied first so the load starts from an empty form.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_Files()

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = 0
		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		TBOpen_Files() 'open

		'******************
		frmTabFiles.DefInstance.lstDescrip.Items.Clear()
		frmTabFiles.DefInstance.lstRegNo.Items.Clear()

		' The same form code 6 is used again by subDel_File_Record when it rebuilds these lists
		' after a deletion.
		nFORM = 6 'Where Files shall be displayed
		ok = fnGetTB_Files(nFORM)
		If ok Then
			TBClose_Files()
			'int tab and show
			subInitiateFiles_Tab()
			Cursor.Current = Cursors.Default
			frmTabFiles.DefInstance.Show()
			frmTabMenu.DefInstance.Hide()
		Else
			MessageBox.Show(globarrstrInfoTexts(175),
				" ", MessageBoxButtons.OK, MessageBoxIcon.Stop) 'Inga hittades
			Cursor.Current = Cursors.Default
			End
		End If

	End Sub
	'*************************************************************************
	Sub subAdd_VehicleProd()

		'check input data, -1 error
		Cursor.Current = Cursors.WaitCursor
		' fnCheckInputTabVehProd gates everything. When it returns False only the cursor is reset
		' and the database is not opened.
		If fnCheckInputTabVehProd() Then

			Dim strDatabase As String
			Dim nDBOption As Short
			Dim nEXIVOption As Short
			Dim nReadOnly As Short
			Dim ok As Boolean

			strDatabase = "Brake"
			nDBOption = 0 'always 0 for mde-databases ?
			nEXIVOption = 0 'always 0 for mde-databases ?
			' Adds and deletes open the database with -1, while pure listing routines use 0.
			nReadOnly = -1

			'Open database
			If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
				Cursor.Current = Cursors.Default
				End
			End If

			'Open Tb_VehProd
			TBOpenVehicle_Prod()
			ok = fnAddTb_Vehicle_Prod(globstrISO939)

			' On success the table is closed and text 180 is shown. lstProd is emptied by
			' subClearFields_VehProd, and subProductTab_Click then reopens the database and
			' reloads it.
			If ok Then
				TBCloseVehicle_Prod()
				MessageBox.Show(globarrstrInfoTexts(180),
				  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)

				'clear old
				subClearFields_VehProd()

				'subin, tab and show
				subProductTab_Click()
				Cursor.Current = Cursors.Default
				' Focus returns to tbNewProd so the next product can be typed straight away.
				frmVehProduct.DefInstance.tbNewProd.Focus()
				frmVehProduct.DefInstance.Show()


			Else
				' On a failed add only the cursor is reset and the product form stays as it was.
				Cursor.Current = Cursors.Default

			End If
		Else
			Cursor.Current = Cursors.Default
		End If

	End Sub
	'***************************************************************************
	Sub subAdd_VehicleAxle()

		' Adds a driver/axle row. The input check runs first, then the database is opened with -1,
		' the row is added and the axle list is rebuilt through subDriverTab_Click.
		Dim ok As Boolean
		Cursor.Current = Cursors.WaitCursor

		'check input, returns -1 if OK
		If fnCheckInputTabVehAxle() Then

			'Test Adding new record
			Dim strDatabase As String
			Dim nDBOption As Short
			Dim nEXIVOption As Short
			Dim nReadOnly As Short


			strDatabase = "Brake"
			nDBOption = 0 'always 0 for mde-databases ?
			nEXIVOption = 0 'always 0 for mde-databases ?
			nReadOnly = -1

			'Open database
			If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
				Cursor.Current = Cursors.Default
				End
			End If

			'Open Tb_VehAxle
			TBOpenVehicle_Driver()
			' fnAddTb_Vehicle_Axle takes no arguments, so whatever values it needs come from
			' outside this method.
			ok = fnAddTb_Vehicle_Axle()

			' After a success subClearFields_VehAxle empties lstAxleNo, and subDriverTab_Click
			' then refills it from the table.
			If ok Then
				TBCloseVehicle_Driver()
				MessageBox.Show(globarrstrInfoTexts(180),
				  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)


				'clear old
				subClearFields_VehAxle()

				'fill and int text fields
				'******************
				subDriverTab_Click()
				Cursor.Current = Cursors.Default
				' Focus goes back to tbNewAxle for the next entry.
				frmVehAxle.DefInstance.tbNewAxle.Focus()
				frmVehAxle.DefInstance.Show()

			Else
				' Unlike the product add, the driver table is closed on the failure branch too.
				TBCloseVehicle_Driver()
				Cursor.Current = Cursors.Default

			End If
		Else

			Cursor.Current = Cursors.Default

		End If

	End Sub
	'*********************************************************************
	Sub subAdd_Tyre()

		' Adds a vehicle tyre row without an input check in this method. Both outcomes close the
		' table and end with frmTabTyre shown. Only success clears the entry fields and reloads
		' the lists through subTyreTab_Click.
		Dim ok As Boolean
		Cursor.Current = Cursors.WaitCursor

		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = -1

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		TBOpen_Tyre()
		' Whether the row can be added is decided entirely by fnAddTB_Tyre's Boolean result.
		ok = fnAddTB_Tyre()
		If ok Then
			TBClose_Tyre()
			MessageBox.Show(globarrstrInfoTexts(180),
			 " ", MessageBoxButtons.OK, MessageBoxIcon.Information)

			'clear old
			subClearFieldsTyre()

			'fill and int text fields
			'*********************
			subTyreTab_Click()
			Cursor.Current = Cursors.Default
			frmTabTyre.DefInstance.Show()

		Else
			TBClose_Tyre()
			Cursor.Current = Cursors.Default

			'Show tab
			frmTabTyre.DefInstance.Show()

		End If

	End Sub
	'**********************************************************************
	Sub subAdd_TyreTra()

		' Same add flow as subAdd_Tyre, but for the trailer tyre table. The form's four entry
		' boxes are cleared on success.
		Dim ok As Boolean
		Cursor.Current = Cursors.WaitCursor

		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = -1

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		TBOpen_TyreTra()
		ok = fnAddTB_TyreTra()
		' On success the lists are rebuilt through subTyreTraTab_Click with form code 11. On
		' failure the table is closed and the form simply stays up.
		If ok Then
			TBClose_TyreTra()
			MessageBox.Show(globarrstrInfoTexts(180),
			 " ", MessageBoxButtons.OK, MessageBoxIcon.Information)

			'clear old
			subClearFieldsTyreTra()

			'fill and int text fields
			'*********************
			subTyreTraTab_Click()
			Cursor.Current = Cursors.Default
			frmTabTyreTra.DefInstance.Show()

		Else
			TBClose_TyreTra()
			Cursor.Current = Cursors.Default

			'Show tab
			frmTabTyreTra.DefInstance.Show()

		End If

	End Sub
	'********************************************************************
	Sub subAdd_Trailer()

		'Test Adding new trailer record
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short
		Dim ok As Boolean

		' The input check runs before the wait cursor is set, so a rejected entry leaves the
		' cursor unchanged.
		If fnCheckInputTabTrailer() Then 'if no error then -1

			Cursor.Current = Cursors.WaitCursor
			' Timer1 is kept off while the row is written. Both outcomes turn it back on through
			' subInitiateTra_Tab, either directly or inside subTrailerTab_Click.
			frmTabTrailer.DefInstance.Timer1.Enabled = False 'stop timer

			strDatabase = "Brake"
			nDBOption = 0 'always 0 for mde-databases ?
			nEXIVOption = 0 'always 0 for mde-databases ?
			nReadOnly = -1
			'Open database
			If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
				Cursor.Current = Cursors.Default
				End
			End If

			TBOpenTrailer_Brake()
			' globstrISO939 is passed to the add just as it is passed to the trailer load.
			ok = fnAddTb_Trailer_Brake(globstrISO939)
			If ok Then
				TBCloseTrailer_Brake()
				MessageBox.Show(globarrstrInfoTexts(180),
				  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)

				'clear old
				subClearFields()

				'fill and int text fields
				'******************
				subTrailerTab_Click()

				Cursor.Current = Cursors.Default

				'Show tab
				frmTabTrailer.DefInstance.Show()

			Else
				'Start timer
				subInitiateTra_Tab()
				Cursor.Current = Cursors.Default

				'Show tab
				frmTabTrailer.DefInstance.Show()

			End If
		Else
			Cursor.Current = Cursors.Default

		End If
	End Sub
	'***************************************************************************
	Sub subAdd_VehBrake()
		' Adds a brake row for the product and driver currently shown on frmTabVehicle. The check,
		' open, add and close steps run first, and the same product/driver pair is then reloaded.
		Cursor.Current = Cursors.WaitCursor

		'check input, returns -1 if OK
		If fnCheckInputTabVehicle() Then

			'Test Adding new record
			Dim strDatabase As String
			Dim nDBOption As Short
			Dim nEXIVOption As Short
			Dim nReadOnly As Short

			Dim Sox As String
			Dim strCar As String

			strDatabase = "Brake"
			nDBOption = 0 'always 0 for mde-databases ?
			nEXIVOption = 0 'always 0 for mde-databases ?
			nReadOnly = -1


			'Open database
			If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
				Cursor.Current = Cursors.Default
				End
			End If

			'Open Tb_VehBrake
			TBOpenVehicle_Axle_Brake()
			' The axle-brake table is closed only on success. On failure the form is just shown
			' again.
			If fnAddTb_Vehicle_Axle_Brake(globstrISO939) Then
				TBCloseVehicle_Axle_Brake()
				MessageBox.Show(globarrstrInfoTexts(180),
				  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)

				' The two keys are read back from the labels, trimmed and lowercased before the
				' reload. For example, a label of " Axle A " becomes "axle a". subClearFields_Veh
				' does not touch these labels.
				Sox = LCase(Trim(frmTabVehicle.DefInstance.lblProd.Text))
				strCar = LCase(Trim(frmTabVehicle.DefInstance.lblDriver.Text)) 'type er axel-number

				'clear text fields
				subClearFields_Veh()

				'int text fields
				subVehicleTypeTab_Click(Sox, strCar)

				Cursor.Current = Cursors.Default
				frmTabVehicle.DefInstance.tbType.Focus()
				frmTabVehicle.DefInstance.Show()

			Else

				Cursor.Current = Cursors.Default

				'Show tab
				frmTabVehicle.DefInstance.Show()

			End If
		Else

			Cursor.Current = Cursors.Default

		End If

	End Sub
	'*****************************************************************************
	Sub subClearFields()

		' Empties the eight trailer entry boxes that subAdd_Trailer reads. The list boxes are left
		' unchanged.
		frmTabTrailer.DefInstance.tbProd.Text = ""
		frmTabTrailer.DefInstance.tbDiam.Text = ""
		frmTabTrailer.DefInstance.tbCyl.Text = ""
		frmTabTrailer.DefInstance.tbLever.Text = ""
		frmTabTrailer.DefInstance.tb100.Text = ""
		frmTabTrailer.DefInstance.tb200.Text = ""
		frmTabTrailer.DefInstance.tb300.Text = ""
		frmTabTrailer.DefInstance.tb450.Text = ""

	End Sub
	'*****************************************************************************
	Sub subClearFields_Veh()

		' Clears the five entry boxes and all five parallel brake lists. The lists stay empty
		' until the next load fills them.
		frmTabVehicle.DefInstance.tbType.Text = ""
		frmTabVehicle.DefInstance.tbAxle.Text = ""
		frmTabVehicle.DefInstance.tbCyl.Text = ""
		frmTabVehicle.DefInstance.tbLever.Text = ""
		frmTabVehicle.DefInstance.tbDiam.Text = ""
		frmTabVehicle.DefInstance.lstType.Items.Clear()
		frmTabVehicle.DefInstance.lstAxle.Items.Clear()
		frmTabVehicle.DefInstance.lstCyl.Items.Clear()
		frmTabVehicle.DefInstance.lstLever.Items.Clear()
		frmTabVehicle.DefInstance.lstBrDiam.Items.Clear()

	End Sub
	'*****************************************************************************
	Sub subClearFields_VehAxle()

		' Clears both new-axle entry boxes and the axle list, ready for the reload that follows an
		' add.
		frmVehAxle.DefInstance.tbNewAxle.Text = ""
		frmVehAxle.DefInstance.tbNewAxleNo.Text = ""
		frmVehAxle.DefInstance.lstAxleNo.Items.Clear()

	End Sub
	'*****************************************************************************
	Sub subClearFields_VehProd()

		' Clears the new-product entry box and the product list.
		frmVehProduct.DefInstance.tbNewProd.Text = ""
		frmVehProduct.DefInstance.lstProd.Items.Clear()

	End Sub
	'*****************************************************************************
	Sub subClearFields_VehType()

		' Empties both selection lists on frmTabVehType before a fresh product load.
		frmTabVehType.DefInstance.lstProd.Items.Clear()
		frmTabVehType.DefInstance.lstAxleNo.Items.Clear()

	End Sub
	'*****************************************************************************
	Sub subClearFieldsTyre()

		' Clears the three vehicle tyre entry boxes; the lists are handled by subClearlstTyre.
		frmTabTyre.DefInstance.tbRadie.Text = ""
		frmTabTyre.DefInstance.tbDiam.Text = ""
		frmTabTyre.DefInstance.tbFactor.Text = ""

	End Sub
	'*****************************************************************************
	Sub subClearFieldsTyreTra()

		' Clears the four trailer tyre entry boxes, including the brake diameter box.
		frmTabTyreTra.DefInstance.tbRadie.Text = ""
		frmTabTyreTra.DefInstance.tbDiam.Text = ""
		frmTabTyreTra.DefInstance.tbFactor.Text = ""
		frmTabTyreTra.DefInstance.tbBrakeDiam.Text = ""

	End Sub
	'*****************************************************************************
	Sub subClearlstTyre()

		' Empties the three parallel vehicle tyre lists. They must be cleared together so that row
		' indexes stay aligned across them.
		frmTabTyre.DefInstance.lstDiam.Items.Clear()
		frmTabTyre.DefInstance.lstRadie.Items.Clear()
		frmTabTyre.DefInstance.lstFactor.Items.Clear()

	End Sub
	'*****************************************************************************
	Sub subClearlstTyreTra()

		' Empties all four parallel trailer tyre lists together, so equal indexes still refer to
		' the same row.
		frmTabTyreTra.DefInstance.lstDiam.Items.Clear()
		frmTabTyreTra.DefInstance.lstRadie.Items.Clear()
		frmTabTyreTra.DefInstance.lstFactor.Items.Clear()
		frmTabTyreTra.DefInstance.lstBrakeDiam.Items.Clear()

	End Sub
	'*****************************************************************************
	Sub subDel_File()

		Dim nIndex As Short
		Dim strRegNo As String
		Dim strFile As String
		Dim strDescrip As String
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' First step of a file deletion: confirmation captions are set, the database is opened
		' with -1, and the selected row is looked up.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_DelFile()

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = -1

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		' With no row selected in lstRegNo, text 183 is shown and focus returns to the list. The
		' database stays open in that case.
		If frmTabFiles.DefInstance.lstRegNo.SelectedIndex < 0 Then
			MessageBox.Show(globarrstrInfoTexts(183),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Cursor.Current = Cursors.Default
			frmTabFiles.DefInstance.lstRegNo.Focus()
		Else
			' lstRegNo and lstDescrip are parallel, so the same index is read from both.
			' lstDescrip must have an item at that index or Items(nIndex) throws. Both values are
			' trimmed and uppercased, so " ab12 " becomes "AB12".
			nIndex = frmTabFiles.DefInstance.lstRegNo.SelectedIndex
			strRegNo = Trim(UCase(frmTabFiles.DefInstance.lstRegNo.Items(nIndex).ToString))
			strDescrip = Trim(UCase(frmTabFiles.DefInstance.lstDescrip.Items(nIndex).ToString))

			' On a hit the files table stays open for subDel_File_Record. On a miss it is closed
			' and the list is rebuilt through subTruckTab_Click.
			If fnSeekTB_File(strRegNo, strDescrip) Then
				strFile = file_path & strRegNo
				Cursor.Current = Cursors.Default
				frmDelFile.DefInstance.Show()
			Else
				TBClose_Files()
				subInitiateFiles_Tab()
				subTruckTab_Click()
				Cursor.Current = Cursors.Default
				frmTabFiles.DefInstance.Show()
			End If
		End If

	End Sub
	'*****************************************************************************
	Sub subDel_File_Record()

		' Second step of a file deletion, run after the user confirms. It deletes through tb_Files
		' with no key, so it relies on the table state left by the successful fnSeekTB_File in
		' subDel_File.
		Dim strFile As String
		Dim strRegNo As String
		Dim nErrAction As Short
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		'Delete record
		tb_Files.Delete()

		' The file name on disk is file_path followed directly by the registration number on the
		' confirmation form. A file_path ending in a separator plus "AB12" gives that folder's
		' AB12.
		strRegNo = frmDelFile.DefInstance.lbRegNo.Text
		strFile = file_path & strRegNo

		' The handler is armed only from this line on. It covers Kill and everything after it, but
		' not the record delete above.
		On Error GoTo FileError
		Kill(strFile)

		' The files table is closed before the database is reopened with nReadOnly 0 for the
		' reload.
		TBClose_Files()
		MessageBox.Show(globarrstrInfoTexts(180),
		  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)

		Cursor.Current = Cursors.WaitCursor

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = 0

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		TBOpen_Files() 'open

		'******************
		frmTabFiles.DefInstance.lstDescrip.Items.Clear()
		frmTabFiles.DefInstance.lstRegNo.Items.Clear()

		nFORM = 6 'Where Files shall be displayed
		If fnGetTB_Files(nFORM) Then
			TBClose_Files()
			subInitiateFiles_Tab()
			frmDelFile.DefInstance.Hide()
			frmTabFiles.DefInstance.Show()
			Cursor.Current = Cursors.Default
		Else
			MessageBox.Show(globarrstrInfoTexts(175),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Cursor.Current = Cursors.Default
			End
		End If
		' Exit Sub keeps the normal path from falling through into FileError.
		Exit Sub

FileError:
		' FileErrors turns the error number into an action code. A 0 retries the failing statement
		' with Resume, for example Kill again, while any other value skips it with Resume Next.
		nErrAction = FileErrors(Err.Number)
		If nErrAction = 0 Then
			Resume
		End If
		Resume Next

	End Sub
	'*****************************************************************************
	Sub subDel_Trailer()

		Dim nIndex As Short
		Dim strProd As String
		Dim nDiam As Short
		Dim nCyl As Short
		Dim nLever As Short
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' First step of a trailer row deletion. It opens the database with -1, finds the selected
		' row and, on a hit, shows frmDelTrailer while the trailer table stays open.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_DelTra()

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = -1

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		' lst450 is the list whose selection the timer copies to the other trailer lists, so its
		' index names the row to delete.
		If frmTabTrailer.DefInstance.lst450.SelectedIndex < 0 Then
			MessageBox.Show(globarrstrInfoTexts(183),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmTabTrailer.DefInstance.lst450.Focus()
			Cursor.Current = Cursors.Default
		Else
			' Timer1 is turned off once a row is chosen. subInitiateTra_Tab turns it back on after
			' a miss, a cancel or a completed delete.
			frmTabTrailer.DefInstance.Timer1.Enabled = False 'stop timer

			' Four keys are read from the same index of the parallel lists. Val stops at the first
			' character it cannot read and CShort rounds half to even, so "24 mm" gives 24 and
			' "12.5" gives 12. A number beyond the Short range raises an overflow.
			nIndex = frmTabTrailer.DefInstance.lst450.SelectedIndex
			strProd = frmTabTrailer.DefInstance.lstProd.Items(nIndex).ToString
			nDiam = CShort(Val(frmTabTrailer.DefInstance.lstDiam.Items(nIndex).ToString))
			nCyl = CShort(Val(frmTabTrailer.DefInstance.lstCyl.Items(nIndex).ToString))
			nLever = CShort(Val(frmTabTrailer.DefInstance.lstLever.Items(nIndex).ToString))

			' The product text is passed untrimmed, while the three numeric keys have gone through
			' Val. On a miss the timer is restarted and the table closed.
			If fnSeekTB_Trailer(strProd, nDiam, nCyl, nLever) Then
				Cursor.Current = Cursors.Default
				frmDelTrailer.DefInstance.Show()
			Else
				subInitiateTra_Tab()
				TBCloseTrailer_Brake()
				Cursor.Current = Cursors.Default
			End If
		End If

	End Sub
	'*****************************************************************************
	Sub subDel_Trailer_Rec()

		' Second trailer deletion step. It deletes through tb_Trailer_Brake with no key, relying
		' on the row found by fnSeekTB_Trailer in subDel_Trailer. It then reopens the database
		' with nReadOnly 0 and reloads the trailer lists.
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		tb_Trailer_Brake.Delete()
		TBCloseTrailer_Brake()
		MessageBox.Show(globarrstrInfoTexts(180),
		  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = 0

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		'Open and search Tb_Trail_Brake
		TBOpenTrailer_Brake()
		' On success the confirmation form is hidden and the trailer form shown with its timer
		' restarted. On failure Timer1 is turned off before text 175 is shown and the process
		' ends.
		If fnGetTb_Trail_Brake_Tab(globstrISO939) Then
			TBCloseTrailer_Brake()
			subInitiateTra_Tab()
			frmDelTrailer.DefInstance.Hide()
			Cursor.Current = Cursors.Default
			frmTabTrailer.DefInstance.Show()
		Else
			frmTabTrailer.DefInstance.Timer1.Enabled = False
			MessageBox.Show(globarrstrInfoTexts(175),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Stop) 'Inga hittades
			Cursor.Current = Cursors.Default
			End
		End If

	End Sub
	'*****************************************************************************
	Sub subDel_Tyre()

		Dim nIndex As Short
		Dim strDiam As String
		Dim strRadie As String
		Dim sngFactor As Single
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' First step of a vehicle tyre deletion. The database is opened with -1 and lstFactor
		' supplies the selected row index.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_DelTyre()

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = -1

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		' With no selection in lstFactor, text 183 is shown and focus moves back to that list.
		If frmTabTyre.DefInstance.lstFactor.SelectedIndex < 0 Then
			MessageBox.Show(globarrstrInfoTexts(183),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Cursor.Current = Cursors.Default
			frmTabTyre.DefInstance.lstFactor.Focus()
		Else
			' Diameter and radius are trimmed texts, while the factor goes through Val into a
			' Single. Val always reads a period as the decimal point, so "0.95" gives 0.95 but
			' "0,95" gives 0.
			nIndex = frmTabTyre.DefInstance.lstFactor.SelectedIndex
			strDiam = Trim(frmTabTyre.DefInstance.lstDiam.Items(nIndex).ToString)
			sngFactor = CSng(Val(frmTabTyre.DefInstance.lstFactor.Items(nIndex).ToString))
			strRadie = Trim(frmTabTyre.DefInstance.lstRadie.Items(nIndex).ToString)

			' On a hit the tyre table stays open for subDel_Tyre_Record. On a miss it is closed
			' and the form stays as it is.
			If fnSeekTB_Tyre(strDiam, strRadie, sngFactor) Then
				Cursor.Current = Cursors.Default
				frmDelTyre.DefInstance.Show()
			Else
				TBClose_Tyre()
				Cursor.Current = Cursors.Default
			End If
		End If

	End Sub
	'*****************************************************************************
	Sub subDel_Tyre_Record()

		' Second tyre deletion step. It deletes through tb_Tyre with no key, so it depends on the
		' successful seek in subDel_Tyre. It then reopens the database with nReadOnly 0 and
		' reloads the three tyre lists with form code 7.
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		tb_Tyre.Delete()
		TBClose_Tyre()
		MessageBox.Show(globarrstrInfoTexts(180),
		  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = 0

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		' The three lists are emptied inline here, doing the same work as subClearlstTyre.
		TBOpen_Tyre() 'open

		'******************
		frmTabTyre.DefInstance.lstDiam.Items.Clear()
		frmTabTyre.DefInstance.lstRadie.Items.Clear()
		frmTabTyre.DefInstance.lstFactor.Items.Clear()

		nFORM = 7
		' A successful reload restarts Timer1 through subInitiateTyre_Tab. A failed one shows text
		' 175 and ends the process.
		If fnGetTB_Tyre(nFORM) Then
			TBClose_Tyre()
			subInitiateTyre_Tab()
			frmDelTyre.DefInstance.Hide()
			Cursor.Current = Cursors.Default
			frmTabTyre.DefInstance.Show()
		Else
			MessageBox.Show(globarrstrInfoTexts(175),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Stop) 'Inga hittades
			Cursor.Current = Cursors.Default
			End
		End If

	End Sub
	'*****************************************************************************
	Sub subDel_TyreTra()

		Dim nIndex As Short
		Dim strDiam As String
		Dim strRadie As String
		Dim strBrakeDiam As String
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' First step of a trailer tyre deletion. lstBrakeDiam supplies the row index and three
		' text keys are read from that index.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_DelTyreTra()

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = -1

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		If frmTabTyreTra.DefInstance.lstBrakeDiam.SelectedIndex < 0 Then
			MessageBox.Show(globarrstrInfoTexts(183),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Cursor.Current = Cursors.Default
			frmTabTyreTra.DefInstance.lstBrakeDiam.Focus()
		Else
			' The three keys are trimmed texts with no numeric conversion, unlike the vehicle tyre
			' factor.
			nIndex = frmTabTyreTra.DefInstance.lstBrakeDiam.SelectedIndex
			strDiam = Trim(frmTabTyreTra.DefInstance.lstDiam.Items(nIndex).ToString)
			strRadie = Trim(frmTabTyreTra.DefInstance.lstRadie.Items(nIndex).ToString)
			strBrakeDiam = Trim(frmTabTyreTra.DefInstance.lstBrakeDiam.Items(nIndex).ToString)

			' On a hit the trailer tyre table stays open for subDel_TyreTra_Record. On a miss it
			' is closed.
			If fnSeekTB_TyreTra(strDiam, strRadie, strBrakeDiam) Then
				Cursor.Current = Cursors.Default
				frmDelTyreTra.DefInstance.Show()
			Else
				TBClose_TyreTra()
				Cursor.Current = Cursors.Default
			End If
		End If

	End Sub
	'*****************************************************************************
	Sub subDel_TyreTra_Record()

		' Second trailer tyre deletion step. It deletes through tb_TyreTra, then reopens the
		' database with nReadOnly 0 and reloads the four lists with form code 11.
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		tb_TyreTra.Delete()
		TBClose_TyreTra()
		MessageBox.Show(globarrstrInfoTexts(180),
		  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = 0

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		TBOpen_TyreTra() 'open

		'******************
		frmTabTyreTra.DefInstance.lstDiam.Items.Clear()
		frmTabTyreTra.DefInstance.lstRadie.Items.Clear()
		frmTabTyreTra.DefInstance.lstFactor.Items.Clear()
		frmTabTyreTra.DefInstance.lstBrakeDiam.Items.Clear()

		nFORM = 11
		' On success the confirmation form is hidden and Timer1 restarts through
		' subInitiateTyreTra_Tab. On failure text 175 is shown and the process ends.
		If fnGetTB_TyreTra(nFORM) Then
			TBClose_TyreTra()
			subInitiateTyreTra_Tab()
			frmDelTyreTra.DefInstance.Hide()
			Cursor.Current = Cursors.Default
			frmTabTyreTra.DefInstance.Show()
		Else
			MessageBox.Show(globarrstrInfoTexts(175),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Stop) 'Inga hittades
			Cursor.Current = Cursors.Default
			End
		End If

	End Sub
	'*****************************************************************************
	Sub subDel_VehAxle_Rec()

		Dim strAxle As String
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' Deletes the driver row found by subDel_VehicleAxle, then looks up the axle brake rows
		' for the same axle text. The axle form is reloaded only when that seek returns True.
		Cursor.Current = Cursors.WaitCursor

		tb_Vehicle_Driver.Delete()
		TBCloseVehicle_Driver()

		' The axle key comes from the confirmation form's label, trimmed.
		strAxle = Trim(frmDelVehAxle.DefInstance.lblAxle.Text)
		' When fnSeekTB_VehAxleBrake returns False, nothing after this runs. The confirmation form
		' stays up and the wait cursor is left set.
		If fnSeekTB_VehAxleBrake(strAxle) Then
			TBCloseVehicle_Axle_Brake()
			MessageBox.Show(globarrstrInfoTexts(180),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)

			strDatabase = "Brake"
			nDBOption = 0 'always 0 for mde-databases ?
			nEXIVOption = 0 'always 0 for mde-databases ?
			nReadOnly = 0

			'Open database
			If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
				Cursor.Current = Cursors.Default
				End
			End If

			'clear old
			subClearFields_VehAxle()

			' The axle list is emptied just above and refilled here with form code 10, the same
			' code subDriverTab_Click uses.
			TBOpenVehicle_Driver() 'open
			nFORM = 10
			If fnGetTb_Vehicle_Driver(nFORM) Then
				TBCloseVehicle_Driver()
				frmDelVehAxle.DefInstance.Hide()
				Cursor.Current = Cursors.Default
				frmVehAxle.DefInstance.Show()
			Else
				MessageBox.Show(globarrstrInfoTexts(175),
				  " ", MessageBoxButtons.OK, MessageBoxIcon.Stop) 'Inga hittades
				Cursor.Current = Cursors.Default
				End
			End If
		End If

	End Sub
	'*****************************************************************************
	Sub subDel_VehBrake()

		Dim nIndex As Short
		Dim strType As String
		Dim nLever As Short
		Dim sngDiam As Single
		Dim strAxle As String
		Dim nCyl As Short
		Dim strDriver As String
		Dim strProd As String
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' First step of a vehicle brake row deletion. Seven keys are gathered: five from the
		' parallel lists at lstBrDiam's index and two from the product and driver labels.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_DelVehBrake()

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = -1

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		' With no selection in lstBrDiam, text 183 is shown and nothing else happens.
		If frmTabVehicle.DefInstance.lstBrDiam.SelectedIndex < 0 Then
			MessageBox.Show(globarrstrInfoTexts(183),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Cursor.Current = Cursors.Default
		Else
			' Every list is read at lstBrDiam's index regardless of its own selection. The five
			' lists must therefore hold the same rows in the same order, or Items(nIndex) may
			' throw. Val plus CSng or CShort turns "22.5" into 22.5 for the diameter and "140"
			' into 140 for the lever.
			nIndex = frmTabVehicle.DefInstance.lstBrDiam.SelectedIndex
			sngDiam = CSng(Val(Trim(frmTabVehicle.DefInstance.lstBrDiam.Items(nIndex).ToString)))
			nLever = CShort(Val(Trim(frmTabVehicle.DefInstance.lstLever.Items(nIndex).ToString)))
			strType = Trim(frmTabVehicle.DefInstance.lstType.Items(nIndex).ToString)
			strAxle = Trim(frmTabVehicle.DefInstance.lstAxle.Items(nIndex).ToString)
			nCyl = CShort(Val(Trim(frmTabVehicle.DefInstance.lstCyl.Items(nIndex).ToString)))
			' The driver and product keys come from the labels set by subCont_VehTypeTab_Click,
			' trimmed.
			strDriver = Trim(frmTabVehicle.DefInstance.lblDriver.Text)
			strProd = Trim(frmTabVehicle.DefInstance.lblProd.Text)

			' On a hit the axle-brake table stays open for subDel_VehBrake_Rec. On a miss it is
			' closed.
			If fnSeekTB_VehBrake(nLever, strType, strAxle, nCyl, strDriver, strProd, sngDiam) Then
				Cursor.Current = Cursors.Default
				frmDelVehBrake.DefInstance.Show()
			Else
				TBCloseVehicle_Axle_Brake()
				Cursor.Current = Cursors.Default
			End If
		End If

	End Sub
	'*****************************************************************************
	Sub subDel_VehBrake_Rec()

		' Second brake deletion step. It deletes through tb_Vehicle_Axle_Brake, then reopens the
		' database with nReadOnly 0 and reloads the brake lists with form code 2.
		Dim strType As String
		Dim strProd As String
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		tb_Vehicle_Axle_Brake.Delete()
		TBCloseVehicle_Axle_Brake()
		MessageBox.Show(globarrstrInfoTexts(180),
		  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = 0

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		TBOpenVehicle_Axle_Brake() 'open

		' The reload keys come from the confirmation form's lblType and lblProduct labels,
		' untrimmed.
		strType = frmDelVehBrake.DefInstance.lblType.Text
		strProd = frmDelVehBrake.DefInstance.lblProduct.Text
		nFORM = 2

		'clear text fields
		subClearFields_Veh()

		' subClearFields_Veh has just emptied the lists. On success subInitiateVeh_Tab restarts
		' Timer1 and the vehicle form is shown again; on failure the process ends.
		If fnGetTb_Vehicle_Axle_Brake_Rest(strType, strProd, globstrISO939, nFORM) Then
			TBCloseVehicle_Axle_Brake()
			subInitiateVeh_Tab()
			frmDelVehBrake.DefInstance.Hide()
			Cursor.Current = Cursors.Default
			frmTabVehicle.DefInstance.Show()
		Else
			MessageBox.Show(globarrstrInfoTexts(175),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Stop) 'Inga hittades
			Cursor.Current = Cursors.Default
			End
		End If

	End Sub
	'*****************************************************************************
	Sub subDel_VehicleAxle()

		Dim nIndex As Short
		Dim strAxle As String
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' First step of a driver/axle deletion. The selected entry in lstAxleNo is the key passed
		' to fnSeekTB_VehAxle.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_DelVehAxle()

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = -1

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		If frmVehAxle.DefInstance.lstAxleNo.SelectedIndex < 0 Then
			MessageBox.Show(globarrstrInfoTexts(183),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Cursor.Current = Cursors.Default
			frmVehAxle.DefInstance.lstAxleNo.Focus()
		Else
			nIndex = frmVehAxle.DefInstance.lstAxleNo.SelectedIndex
			' The axle text is passed untrimmed here, while subDel_VehAxle_Rec trims the label it
			' reads.
			strAxle = frmVehAxle.DefInstance.lstAxleNo.Items(nIndex).ToString

			' On a hit the driver table stays open for subDel_VehAxle_Rec. On a miss it is closed.
			If fnSeekTB_VehAxle(strAxle) Then
				Cursor.Current = Cursors.Default
				frmDelVehAxle.DefInstance.Show()
			Else
				TBCloseVehicle_Driver()
				Cursor.Current = Cursors.Default
			End If
		End If

	End Sub
	'*****************************************************************************
	Sub subDel_VehicleProd()

		Dim nIndex As Short
		Dim strProd As String
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' First step of a product deletion. The selected product text is the key passed to
		' fnSeekTB_VehProd.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_DelVehProd()

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = -1

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		If frmVehProduct.DefInstance.lstProd.SelectedIndex < 0 Then
			MessageBox.Show(globarrstrInfoTexts(183),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Cursor.Current = Cursors.Default
			frmVehProduct.DefInstance.lstProd.Focus()
		Else
			nIndex = frmVehProduct.DefInstance.lstProd.SelectedIndex
			strProd = frmVehProduct.DefInstance.lstProd.Items(nIndex).ToString

			' On a hit the product table stays open for subDel_VehProd_Rec. On a miss it is
			' closed.
			If fnSeekTB_VehProd(strProd) Then
				Cursor.Current = Cursors.Default
				frmDelVehProd.DefInstance.Show()
			Else
				TBCloseVehicle_Prod()
				Cursor.Current = Cursors.Default
			End If
		End If

	End Sub
	'*****************************************************************************
	Sub subDel_VehProd_Rec()

		Dim strProd As String
		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' Deletes the product row found by subDel_VehicleProd, then looks up the axle brake rows
		' for that product. The product list is rebuilt only when that seek returns True.
		Cursor.Current = Cursors.WaitCursor

		tb_Vehicle_Prod.Delete()
		TBCloseVehicle_Prod()

		strProd = Trim(frmDelVehProd.DefInstance.lbProduct.Text)
		' When fnSeekTB_VehAxleBrake_Prod returns False, nothing further runs and the confirmation
		' form stays up.
		If fnSeekTB_VehAxleBrake_Prod(strProd) Then
			TBCloseVehicle_Axle_Brake()
			MessageBox.Show(globarrstrInfoTexts(180),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Information)

			strDatabase = "Brake"
			nDBOption = 0 'always 0 for mde-databases ?
			nEXIVOption = 0 'always 0 for mde-databases ?
			nReadOnly = 0

			'Open database
			If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
				Cursor.Current = Cursors.Default
				End
			End If

			'clear old
			subClearFields_VehProd()

			TBOpenVehicle_Prod() 'open
			' Form code 9 matches the value subProductTab_Click passes, so the reload fills the
			' same product list.
			nFORM = 9
			If fnGetTb_Vehicle_Prod(globstrISO939, nFORM) Then
				TBCloseVehicle_Prod()
				subInitiateVehProd_Tab()
				frmDelVehProd.DefInstance.Hide()
				Cursor.Current = Cursors.Default
				frmVehProduct.DefInstance.Show()
			Else
				MessageBox.Show(globarrstrInfoTexts(175),
				  " ", MessageBoxButtons.OK, MessageBoxIcon.Stop) 'Inga hittades
				Cursor.Current = Cursors.Default
				End
			End If
		End If

	End Sub
	'*****************************************************************************
	Sub subExit_Click_TabFile()

		' Returns from the file list to the table menu. Timer1 is switched off so it stops syncing
		' the hidden lists.
		frmTabMenu.DefInstance.Show()
		frmTabFiles.DefInstance.Timer1.Enabled = False
		frmTabFiles.DefInstance.Hide()
		Cursor.Current = Cursors.Default

	End Sub
	'*****************************************************************************
	Sub subExit_Click_TabMenu()

		' Leaves the table menu for frmBromSta and puts focus on its exit button.
		frmBromSta.DefInstance.Show()
		frmBromSta.DefInstance.cmdExit.Focus()
		frmTabMenu.DefInstance.Hide()
		Cursor.Current = Cursors.Default

	End Sub
	'*****************************************************************************
	Sub subExit_Click_TabTrail()

		' Returns to the table menu and stops the trailer form's sync timer before hiding the
		' form.
		frmTabMenu.DefInstance.Show()
		Cursor.Current = Cursors.Default
		frmTabTrailer.DefInstance.Timer1.Enabled = False
		frmTabTrailer.DefInstance.Hide()

	End Sub
	'*****************************************************************************
	Sub subExit_Click_TabTyre()

		' Returns to the table menu and stops the vehicle tyre sync timer.
		Cursor.Current = Cursors.Default
		frmTabMenu.DefInstance.Show()
		frmTabTyre.DefInstance.Timer1.Enabled = False
		frmTabTyre.DefInstance.Hide()

	End Sub
	'*****************************************************************************
	Sub subExit_Click_TabTyreTra()

		' Returns to the table menu and stops the trailer tyre sync timer.
		Cursor.Current = Cursors.Default
		frmTabMenu.DefInstance.Show()
		frmTabTyreTra.DefInstance.Timer1.Enabled = False
		frmTabTyreTra.DefInstance.Hide()

	End Sub
	'*****************************************************************************
	Sub subExit_Click_TabVehAxle()

		' Returns to the vehicle menu. The axle form has no timer to stop.
		Cursor.Current = Cursors.Default
		frmVehMenu.DefInstance.Show()
		frmVehAxle.DefInstance.Hide()

	End Sub
	'*****************************************************************************
	Sub subExit_Click_TabVehicle()

		' Returns to the vehicle menu and stops the brake list sync timer.
		Cursor.Current = Cursors.Default
		frmVehMenu.DefInstance.Show()
		frmTabVehicle.DefInstance.Timer1.Enabled = False
		frmTabVehicle.DefInstance.Hide()

	End Sub
	'*****************************************************************************
	Sub subExit_Click_TabVehProd()

		' Returns to the vehicle menu from the product form.
		Cursor.Current = Cursors.Default
		frmVehMenu.DefInstance.Show()
		frmVehProduct.DefInstance.Hide()

	End Sub
	'*****************************************************************************
	Sub subExit_Click_TabVehType()

		' Returns to the vehicle menu from the product and axle selection form.
		Cursor.Current = Cursors.Default
		frmVehMenu.DefInstance.Show()
		frmTabVehType.DefInstance.Hide()

	End Sub
	'*****************************************************************************
	Sub subExit_Click_VehMenu()

		' Returns from the vehicle menu to the table menu and puts focus on its exit button.
		Cursor.Current = Cursors.Default
		frmTabMenu.DefInstance.Show()
		frmTabMenu.DefInstance.cmdExit.Focus()
		frmVehMenu.DefInstance.Hide()

	End Sub
	'*****************************************************************************
	Sub subFillText_DelFile()

		' Sets the captions of the file deletion confirmation form. Texts 89 and 90 serve as the
		' Yes and No captions on every confirmation form in this module.
		frmDelFile.DefInstance.lblInfo.Text = globarrstrInfoTexts(93)
		frmDelFile.DefInstance.cmdYes.Text = globarrstrInfoTexts(89)
		frmDelFile.DefInstance.cmdNo.Text = globarrstrInfoTexts(90)

	End Sub
	'*****************************************************************************
	Sub subFillText_DelTra()

		' Sets the trailer deletion confirmation captions. The info text index 242 is shared with
		' the brake deletion form.
		frmDelTrailer.DefInstance.lblInfo.Text = globarrstrInfoTexts(242)
		frmDelTrailer.DefInstance.cmdYes.Text = globarrstrInfoTexts(89)
		frmDelTrailer.DefInstance.cmdNo.Text = globarrstrInfoTexts(90)

	End Sub
	'*****************************************************************************
	Sub subFillText_DelTyre()

		' Sets the tyre deletion confirmation captions. They use the same info text as the trailer
		' tyre form.
		frmDelTyre.DefInstance.lblInfo.Text = globarrstrInfoTexts(88)
		frmDelTyre.DefInstance.cmdYes.Text = globarrstrInfoTexts(89)
		frmDelTyre.DefInstance.cmdNo.Text = globarrstrInfoTexts(90)

	End Sub
	'*****************************************************************************
	Sub subFillText_DelTyreTra()

		' Sets the trailer tyre deletion confirmation captions.
		frmDelTyreTra.DefInstance.lblInfo.Text = globarrstrInfoTexts(88)
		frmDelTyreTra.DefInstance.cmdYes.Text = globarrstrInfoTexts(89)
		frmDelTyreTra.DefInstance.cmdNo.Text = globarrstrInfoTexts(90)

	End Sub
	'*****************************************************************************
	Sub subFillText_DelVehAxle()

		' Sets the axle deletion confirmation captions.
		frmDelVehAxle.DefInstance.lblInfo.Text = globarrstrInfoTexts(208)
		frmDelVehAxle.DefInstance.cmdYes.Text = globarrstrInfoTexts(89)
		frmDelVehAxle.DefInstance.cmdNo.Text = globarrstrInfoTexts(90)

	End Sub
	'*****************************************************************************
	Sub subFillText_DelVehBrake()

		' Sets the brake row deletion confirmation captions.
		frmDelVehBrake.DefInstance.lblInfo.Text = globarrstrInfoTexts(242)
		frmDelVehBrake.DefInstance.cmdYes.Text = globarrstrInfoTexts(89)
		frmDelVehBrake.DefInstance.cmdNo.Text = globarrstrInfoTexts(90)

	End Sub
	'*****************************************************************************
	Sub subFillText_DelVehProd()

		' Sets the product deletion confirmation captions.
		frmDelVehProd.DefInstance.lblInfo.Text = globarrstrInfoTexts(241)
		frmDelVehProd.DefInstance.cmdYes.Text = globarrstrInfoTexts(89)
		frmDelVehProd.DefInstance.cmdNo.Text = globarrstrInfoTexts(90)

	End Sub
	'*****************************************************************************
	Sub subFillText_Files()

		' Sets all captions on the file list form from the shared text table. It must run before
		' the form is shown.
		frmTabFiles.DefInstance.cmdDelete.Text = globarrstrInfoTexts(87)
		frmTabFiles.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)
		frmTabFiles.DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
		frmTabFiles.DefInstance.lblHeader.Text = globarrstrInfoTexts(119)
		frmTabFiles.DefInstance.lblMessage1.Text = globarrstrInfoTexts(118)
		frmTabFiles.DefInstance.lblRegNo.Text = globarrstrInfoTexts(105)
		frmTabFiles.DefInstance.lblDescrip.Text = globarrstrInfoTexts(108)
		frmTabFiles.DefInstance.frDelete.Text = globarrstrInfoTexts(216)

	End Sub
	'*****************************************************************************
	Sub subFillText_Tables()

		' Sets the table menu captions. The two tyre buttons get their text uppercased up to the
		' first dash.
		Dim nPos As Short

		frmTabMenu.DefInstance.cmdTruck.Text = globarrstrInfoTexts(120)
		frmTabMenu.DefInstance.cmdVehicle.Text = globarrstrInfoTexts(2)
		frmTabMenu.DefInstance.cmdTrailer.Text = globarrstrInfoTexts(3)

		' InStr is 1-based. For a text such as "tyres-vehicle", nPos is 6, so Left takes "tyres",
		' which is uppercased, and Mid from 6 adds "-vehicle", giving "TYRES-vehicle". With no
		' dash (0) or a leading dash (1) the text is used unchanged.
		nPos = InStr(globarrstrInfoTexts(225), "-")
		If nPos > 1 Then
			frmTabMenu.DefInstance.cmdTyre_Veh.Text = UCase(Left(globarrstrInfoTexts(225), nPos - 1)) & Mid(globarrstrInfoTexts(225), nPos)
		Else
			frmTabMenu.DefInstance.cmdTyre_Veh.Text = globarrstrInfoTexts(225)
		End If

		nPos = InStr(globarrstrInfoTexts(226), "-")
		If nPos > 1 Then
			frmTabMenu.DefInstance.cmdTyre_Tra.Text = UCase(Left(globarrstrInfoTexts(226), nPos - 1)) & Mid(globarrstrInfoTexts(226), nPos)
		Else
			frmTabMenu.DefInstance.cmdTyre_Tra.Text = globarrstrInfoTexts(226)
		End If

		frmTabMenu.DefInstance.cmdExit.Text = globarrstrInfoTexts(215)
		frmTabMenu.DefInstance.lblInfo.Text = globarrstrInfoTexts(7)
		frmTabMenu.DefInstance.lblHeader.Text = globarrstrInfoTexts(76)
		frmTabMenu.DefInstance.fraMessage.Text = globarrstrInfoTexts(75)
		frmTabMenu.DefInstance.lblMessage1.Text = globarrstrInfoTexts(236)
		frmTabMenu.DefInstance.lblMessage2.Text = globarrstrInfoTexts(237)
		frmTabMenu.DefInstance.lblMessage3.Text = globarrstrInfoTexts(238)

	End Sub
	'*****************************************************************************
	Sub subFillText_Trailer()

		' Sets every caption on the trailer form. The entry labels reuse some list header texts
		' (51, 26, 42 to 45) and use different indexes for the diameter and cylinder labels.
		frmTabTrailer.DefInstance.cmdAdd.Text = globarrstrInfoTexts(86)
		frmTabTrailer.DefInstance.cmdDelete.Text = globarrstrInfoTexts(87)
		frmTabTrailer.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)
		frmTabTrailer.DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
		frmTabTrailer.DefInstance.lblHeader.Text = globarrstrInfoTexts(80)
		frmTabTrailer.DefInstance.lblMessage1.Text = globarrstrInfoTexts(118)
		frmTabTrailer.DefInstance.lblMessage2.Text = globarrstrInfoTexts(78)
		frmTabTrailer.DefInstance.lblProd.Text = globarrstrInfoTexts(51)
		frmTabTrailer.DefInstance.lblDiam.Text = globarrstrInfoTexts(83)
		frmTabTrailer.DefInstance.lblCyl.Text = globarrstrInfoTexts(84)
		frmTabTrailer.DefInstance.lblLever.Text = globarrstrInfoTexts(26)
		frmTabTrailer.DefInstance.lbl100.Text = globarrstrInfoTexts(42)
		frmTabTrailer.DefInstance.lbl200.Text = globarrstrInfoTexts(43)
		frmTabTrailer.DefInstance.lbl300.Text = globarrstrInfoTexts(44)
		frmTabTrailer.DefInstance.lbl450.Text = globarrstrInfoTexts(45)
		frmTabTrailer.DefInstance.lblNewProd.Text = globarrstrInfoTexts(51)
		frmTabTrailer.DefInstance.lblNewDiam.Text = globarrstrInfoTexts(50)
		frmTabTrailer.DefInstance.lblNewCyl.Text = globarrstrInfoTexts(25)
		frmTabTrailer.DefInstance.lblNewLever.Text = globarrstrInfoTexts(26)
		frmTabTrailer.DefInstance.lblNew100.Text = globarrstrInfoTexts(42)
		frmTabTrailer.DefInstance.lblNew200.Text = globarrstrInfoTexts(43)
		frmTabTrailer.DefInstance.lblNew300.Text = globarrstrInfoTexts(44)
		frmTabTrailer.DefInstance.lblNew450.Text = globarrstrInfoTexts(45)
		frmTabTrailer.DefInstance.frBrake.Text = globarrstrInfoTexts(216)
		frmTabTrailer.DefInstance.frNewData.Text = globarrstrInfoTexts(57)

	End Sub
	'*****************************************************************************
	Sub subFillText_Tyre()

		' NL holds a line feed, so lblMessage2 shows three texts on separate lines. CStr turns the
		' Object back into a string for the concatenation.
		Dim NL As Object = Chr(10)

		frmTabTyre.DefInstance.cmdAdd.Text = globarrstrInfoTexts(86)
		frmTabTyre.DefInstance.cmdDelete.Text = globarrstrInfoTexts(87)
		frmTabTyre.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)
		frmTabTyre.DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
		frmTabTyre.DefInstance.lblHeader.Text = globarrstrInfoTexts(85)
		frmTabTyre.DefInstance.lblMessage1.Text = globarrstrInfoTexts(118)
		frmTabTyre.DefInstance.lblMessage2.Text = globarrstrInfoTexts(78) & CStr(NL) & globarrstrInfoTexts(137) & CStr(NL) & globarrstrInfoTexts(138)
		frmTabTyre.DefInstance.lblRadie.Text = globarrstrInfoTexts(30)
		frmTabTyre.DefInstance.lblDiam.Text = globarrstrInfoTexts(29)
		frmTabTyre.DefInstance.lblFactor.Text = globarrstrInfoTexts(136)
		frmTabTyre.DefInstance.frTyre.Text = globarrstrInfoTexts(216)
		frmTabTyre.DefInstance.frNewData.Text = globarrstrInfoTexts(57)
		frmTabTyre.DefInstance.lblNewDiam.Text = globarrstrInfoTexts(29)
		frmTabTyre.DefInstance.lblNewRadie.Text = globarrstrInfoTexts(30)
		frmTabTyre.DefInstance.lblNewFactor.Text = globarrstrInfoTexts(136)

	End Sub
	'*****************************************************************************
	Sub subFillText_TyreTra()

		' Same caption setup as the vehicle tyre form, plus the brake diameter labels, with a
		' different header text.
		Dim NL As Object = Chr(10)

		frmTabTyreTra.DefInstance.cmdAdd.Text = globarrstrInfoTexts(86)
		frmTabTyreTra.DefInstance.cmdDelete.Text = globarrstrInfoTexts(87)
		frmTabTyreTra.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)
		frmTabTyreTra.DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
		frmTabTyreTra.DefInstance.lblHeader.Text = globarrstrInfoTexts(228)
		frmTabTyreTra.DefInstance.lblMessage1.Text = globarrstrInfoTexts(118)
		frmTabTyreTra.DefInstance.lblMessage2.Text = globarrstrInfoTexts(78) & CStr(NL) & globarrstrInfoTexts(137) & CStr(NL) & globarrstrInfoTexts(138)
		frmTabTyreTra.DefInstance.lblRadie.Text = globarrstrInfoTexts(30)
		frmTabTyreTra.DefInstance.lblDiam.Text = globarrstrInfoTexts(29)
		frmTabTyreTra.DefInstance.lblFactor.Text = globarrstrInfoTexts(136)
		frmTabTyreTra.DefInstance.lblBrakeDiam.Text = globarrstrInfoTexts(50)
		frmTabTyreTra.DefInstance.frTyre.Text = globarrstrInfoTexts(216)
		frmTabTyreTra.DefInstance.frNewData.Text = globarrstrInfoTexts(57)
		frmTabTyreTra.DefInstance.lblNewDiam.Text = globarrstrInfoTexts(29)
		frmTabTyreTra.DefInstance.lblNewRadie.Text = globarrstrInfoTexts(30)
		frmTabTyreTra.DefInstance.lblNewFactor.Text = globarrstrInfoTexts(136)
		frmTabTyreTra.DefInstance.lblNewBrakeDiam.Text = globarrstrInfoTexts(50)

	End Sub
	'*****************************************************************************
	Sub subFillText_Vehicle()

		' Sets every caption on the vehicle brake form, including the product and driver frames
		' whose labels are filled later.
		frmTabVehicle.DefInstance.cmdAdd.Text = globarrstrInfoTexts(86)
		frmTabVehicle.DefInstance.cmdDelete.Text = globarrstrInfoTexts(87)
		frmTabVehicle.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)
		frmTabVehicle.DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
		frmTabVehicle.DefInstance.lblHeader.Text = globarrstrInfoTexts(141)
		frmTabVehicle.DefInstance.lblMessage1.Text = globarrstrInfoTexts(118)
		frmTabVehicle.DefInstance.lblMessage2.Text = globarrstrInfoTexts(78)
		frmTabVehicle.DefInstance.lblType.Text = globarrstrInfoTexts(23)
		frmTabVehicle.DefInstance.lblAxle.Text = globarrstrInfoTexts(36)
		frmTabVehicle.DefInstance.lblCyl.Text = globarrstrInfoTexts(84)
		frmTabVehicle.DefInstance.lblLever.Text = globarrstrInfoTexts(26)
		frmTabVehicle.DefInstance.lblDiam.Text = globarrstrInfoTexts(83)
		frmTabVehicle.DefInstance.lblNewType.Text = globarrstrInfoTexts(23)
		frmTabVehicle.DefInstance.lblNewAxle.Text = globarrstrInfoTexts(36)
		frmTabVehicle.DefInstance.lblNewCyl.Text = globarrstrInfoTexts(25)
		frmTabVehicle.DefInstance.lblNewLever.Text = globarrstrInfoTexts(26)
		frmTabVehicle.DefInstance.lblNewDiam.Text = globarrstrInfoTexts(50)
		frmTabVehicle.DefInstance.frBrake.Text = globarrstrInfoTexts(216)
		frmTabVehicle.DefInstance.frNewData.Text = globarrstrInfoTexts(57)
		frmTabVehicle.DefInstance.frProduct.Text = globarrstrInfoTexts(51)
		frmTabVehicle.DefInstance.frDriver.Text = globarrstrInfoTexts(139)

	End Sub
	'*****************************************************************************
	Sub subFillText_VehicleAxle()

		' Sets every caption on the driver/axle form.
		frmVehAxle.DefInstance.cmdAdd.Text = globarrstrInfoTexts(86)
		frmVehAxle.DefInstance.cmdDelete.Text = globarrstrInfoTexts(87)
		frmVehAxle.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)
		frmVehAxle.DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
		frmVehAxle.DefInstance.lblHeader.Text = globarrstrInfoTexts(141)
		frmVehAxle.DefInstance.lblMessage1.Text = globarrstrInfoTexts(118)
		frmVehAxle.DefInstance.lblMessage2.Text = globarrstrInfoTexts(78)
		frmVehAxle.DefInstance.frAxle.Text = globarrstrInfoTexts(15)
		frmVehAxle.DefInstance.frNew.Text = globarrstrInfoTexts(57)
		frmVehAxle.DefInstance.frDelete.Text = globarrstrInfoTexts(216)
		frmVehAxle.DefInstance.lblNewAxle.Text = globarrstrInfoTexts(139)
		frmVehAxle.DefInstance.lblNewAxleTot.Text = globarrstrInfoTexts(140)

	End Sub
	'*****************************************************************************
	Sub subFillText_VehicleProd()

		' Sets every caption on the product form.
		frmVehProduct.DefInstance.cmdAdd.Text = globarrstrInfoTexts(86)
		frmVehProduct.DefInstance.cmdDelete.Text = globarrstrInfoTexts(87)
		frmVehProduct.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)
		frmVehProduct.DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
		frmVehProduct.DefInstance.lblHeader.Text = globarrstrInfoTexts(141)
		frmVehProduct.DefInstance.lblMessage1.Text = globarrstrInfoTexts(118)
		frmVehProduct.DefInstance.lblMessage2.Text = globarrstrInfoTexts(78)
		frmVehProduct.DefInstance.lblTypeProd.Text = globarrstrInfoTexts(14)
		frmVehProduct.DefInstance.frNew.Text = globarrstrInfoTexts(57)
		frmVehProduct.DefInstance.frDelete.Text = globarrstrInfoTexts(216)
		frmVehProduct.DefInstance.lblNewProd.Text = globarrstrInfoTexts(51)

	End Sub
	'*****************************************************************************
	Sub subFillText_VehicleType()

		' Sets the captions on the product and axle selection form.
		frmTabVehType.DefInstance.cmdContinue.Text = globarrstrInfoTexts(17)
		frmTabVehType.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)
		frmTabVehType.DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
		frmTabVehType.DefInstance.lblHeader.Text = globarrstrInfoTexts(141)
		frmTabVehType.DefInstance.frProduct.Text = globarrstrInfoTexts(18)
		frmTabVehType.DefInstance.fraAxle.Text = globarrstrInfoTexts(15)
		frmTabVehType.DefInstance.fraTypeProd.Text = globarrstrInfoTexts(14)

	End Sub
	'*****************************************************************************
	Sub subFillText_VehMenu()

		' Sets the captions on the vehicle menu.
		frmVehMenu.DefInstance.cmdProduct.Text = globarrstrInfoTexts(198)
		frmVehMenu.DefInstance.cmdDriver.Text = globarrstrInfoTexts(199)
		frmVehMenu.DefInstance.cmdBrake.Text = globarrstrInfoTexts(200)
		frmVehMenu.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)
		frmVehMenu.DefInstance.lblInfo.Text = globarrstrInfoTexts(7)
		frmVehMenu.DefInstance.lblHeader.Text = globarrstrInfoTexts(141)
		frmVehMenu.DefInstance.fraMessage.Text = globarrstrInfoTexts(75)

	End Sub
	'*****************************************************************************
	Sub subInitiateFiles_Tab()

		' Starts the 50 ms Timer1 that keeps lstDescrip aligned with lstRegNo. Row 0 is selected
		' only when some row is already selected; with no selection the list stays unselected.
		Cursor.Current = Cursors.Default
		If Not (frmTabFiles.DefInstance.lstRegNo.SelectedIndex < 0) Then frmTabFiles.DefInstance.lstRegNo.SetSelected(0, True)
		frmTabFiles.DefInstance.Timer1.Interval = 50
		frmTabFiles.DefInstance.Timer1.Enabled = True

	End Sub
	'*****************************************************************************
	Sub subInitiateTra_Tab()

		' Selects row 0 of lst450 only when a selection exists, then starts the 50 ms timer that
		' copies lst450's position to the other seven trailer lists.
		Cursor.Current = Cursors.Default
		If Not (frmTabTrailer.DefInstance.lst450.SelectedIndex < 0) Then frmTabTrailer.DefInstance.lst450.SetSelected(0, True)
		frmTabTrailer.DefInstance.Timer1.Interval = 50
		frmTabTrailer.DefInstance.Timer1.Enabled = True

	End Sub
	'*****************************************************************************
	Sub subInitiateTyre_Tab()

		' Selects row 0 of lstFactor only when a selection exists, then starts the timer that
		' aligns lstDiam and lstRadie with it.
		Cursor.Current = Cursors.Default
		If Not (frmTabTyre.DefInstance.lstFactor.SelectedIndex < 0) Then frmTabTyre.DefInstance.lstFactor.SetSelected(0, True)
		frmTabTyre.DefInstance.Timer1.Interval = 50
		frmTabTyre.DefInstance.Timer1.Enabled = True

	End Sub
	'*****************************************************************************
	Sub subInitiateTyreTra_Tab()

		' Selects row 0 of lstBrakeDiam only when a selection exists, then starts the timer that
		' aligns the other three trailer tyre lists.
		Cursor.Current = Cursors.Default
		If Not (frmTabTyreTra.DefInstance.lstBrakeDiam.SelectedIndex < 0) Then frmTabTyreTra.DefInstance.lstBrakeDiam.SetSelected(0, True)
		frmTabTyreTra.DefInstance.Timer1.Interval = 50
		frmTabTyreTra.DefInstance.Timer1.Enabled = True

	End Sub
	'*****************************************************************************
	Sub subInitiateVeh_Tab()

		' Selects row 0 of lstBrDiam only when a selection exists, then starts the timer that
		' aligns the other four brake lists.
		Cursor.Current = Cursors.Default
		If Not (frmTabVehicle.DefInstance.lstBrDiam.SelectedIndex < 0) Then frmTabVehicle.DefInstance.lstBrDiam.SetSelected(0, True)
		frmTabVehicle.DefInstance.Timer1.Interval = 50
		frmTabVehicle.DefInstance.Timer1.Enabled = True

	End Sub
	'*****************************************************************************
	Sub subInitiateVehProd_Tab()

		' Selects row 0 of lstProd only when a selection exists. The product form has no sync
		' timer.
		If Not (frmVehProduct.DefInstance.lstProd.SelectedIndex < 0) Then frmVehProduct.DefInstance.lstProd.SetSelected(0, True)

	End Sub
	'*****************************************************************************
	Sub subInitiateVehType_Tab()

		' Selects row 0 of lstProd on the selection form only when a selection exists.
		If Not (frmTabVehType.DefInstance.lstProd.SelectedIndex < 0) Then frmTabVehType.DefInstance.lstProd.SetSelected(0, True)

	End Sub
	'*****************************************************************************
	Sub subNO_delFile()

		' Cancels a file deletion. The files table left open by subDel_File is closed and the list
		' form is shown again with its timer restarted.
		TBClose_Files()
		subInitiateFiles_Tab()
		frmDelFile.DefInstance.Hide()
		frmTabFiles.DefInstance.Show()

	End Sub
	'*****************************************************************************
	Sub subNo_DelTrailer()

		' Cancels a trailer deletion. The table left open by subDel_Trailer is closed and Timer1,
		' stopped there, is restarted.
		TBCloseTrailer_Brake()
		subInitiateTra_Tab()
		frmDelTrailer.DefInstance.Hide()
		frmTabTrailer.DefInstance.Show()

	End Sub
	'*****************************************************************************
	Sub subNO_deltyre()

		' Cancels a tyre deletion by closing the table left open by subDel_Tyre and restarting the
		' sync timer.
		TBClose_Tyre()
		frmDelTyre.DefInstance.Hide()
		subInitiateTyre_Tab()
		frmTabTyre.DefInstance.Show()

	End Sub
	'*****************************************************************************
	Sub subNo_deltyretra()

		' Cancels a trailer tyre deletion by closing the table and restarting the sync timer.
		TBClose_TyreTra()
		frmDelTyreTra.DefInstance.Hide()
		subInitiateTyreTra_Tab()
		frmTabTyreTra.DefInstance.Show()

	End Sub
	'*****************************************************************************
	Sub subNo_DelVehAxle()

		' Cancels an axle deletion by closing the driver table left open by subDel_VehicleAxle.
		TBCloseVehicle_Driver()
		frmDelVehAxle.DefInstance.Hide()
		frmVehAxle.DefInstance.Show()

	End Sub
	'*****************************************************************************
	Sub subNo_DelVehBrake()

		' Cancels a brake row deletion by closing the axle-brake table and restarting the brake
		' list timer.
		TBCloseVehicle_Axle_Brake()
		subInitiateVeh_Tab()
		frmDelVehBrake.DefInstance.Hide()
		frmTabVehicle.DefInstance.Show()

	End Sub
	'*****************************************************************************
	Sub subNo_DelVehProd()

		' Cancels a product deletion by closing the product table and resetting the list
		' selection.
		TBCloseVehicle_Prod()
		subInitiateVehProd_Tab()
		frmDelVehProd.DefInstance.Hide()
		frmVehProduct.DefInstance.Show()

	End Sub
	'*****************************************************************************
	Sub subProductTab_Click()

		' Loads the product table into frmVehProduct with form code 9 and swaps it in for the
		' vehicle menu.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_VehicleProd()

		' fnInitiateTabVehProd returns -1 or ends the process itself, so the Else branch is
		' reached only if that function changes.
		If fnInitiateTabVehProd(9) = -1 Then
			'int tab and show
			subInitiateVehProd_Tab()
			Cursor.Current = Cursors.Default
			frmVehProduct.DefInstance.Show()
			frmVehMenu.DefInstance.Hide()
		Else
			Cursor.Current = Cursors.Default
			MessageBox.Show(globarrstrInfoTexts(176),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Stop)
			End
		End If

	End Sub
	'*****************************************************************************
	Sub subTables()

		' Shows the table menu and hides frmBromSta. The menu captions must already be set, which
		' SubTablesClick does first.
		Cursor.Current = Cursors.Default
		frmTabMenu.DefInstance.Show()
		frmBromSta.DefInstance.Hide()

	End Sub
	'*****************************************************************************
	Sub SubTablesClick()

		' Entry point to the table screens. It fills the table menu captions before subTables
		' shows the menu.
		Cursor.Current = Cursors.WaitCursor

		'*******************
		subFillText_Tables()

		subTables()

	End Sub
	'*****************************************************************************
	Sub subTimer1Event_File_Tab()

		Dim nTop As Short
		Dim nIndex As Short

		' Runs on each Timer1 tick. The description list follows the registration list's selection
		' and scroll position, so rows stay side by side. Each property is written only when it
		' differs, which avoids needless redraws.
		nIndex = frmTabFiles.DefInstance.lstRegNo.SelectedIndex
		If frmTabFiles.DefInstance.lstDescrip.SelectedIndex <> nIndex Then frmTabFiles.DefInstance.lstDescrip.SelectedIndex = nIndex

		nTop = frmTabFiles.DefInstance.lstRegNo.TopIndex
		If nTop <> frmTabFiles.DefInstance.lstDescrip.TopIndex Then frmTabFiles.DefInstance.lstDescrip.TopIndex = nTop

	End Sub
	'*****************************************************************************
	Sub subTimer1Event_Tra_Tab()

		Dim nTop As Short
		Dim nIndex As Short

		' lst450 drives the trailer lists. lstProd serves as the check, so when it already
		' matches, the other six are not touched on that tick. For example, selecting row 3 in
		' lst450 sets all seven lists to 3 on the next tick.
		nIndex = frmTabTrailer.DefInstance.lst450.SelectedIndex
		If frmTabTrailer.DefInstance.lstProd.SelectedIndex <> nIndex Then
			frmTabTrailer.DefInstance.lstProd.SelectedIndex = nIndex
			frmTabTrailer.DefInstance.lstDiam.SelectedIndex = nIndex
			frmTabTrailer.DefInstance.lstCyl.SelectedIndex = nIndex
			frmTabTrailer.DefInstance.lstLever.SelectedIndex = nIndex
			frmTabTrailer.DefInstance.lst100.SelectedIndex = nIndex
			frmTabTrailer.DefInstance.lst200.SelectedIndex = nIndex
			frmTabTrailer.DefInstance.lst300.SelectedIndex = nIndex
		End If

		' TopIndex is copied the same way, so scrolling lst450 scrolls the other seven lists
		' within one 50 ms tick.
		nTop = frmTabTrailer.DefInstance.lst450.TopIndex
		If nTop <> frmTabTrailer.DefInstance.lstProd.TopIndex Then
			frmTabTrailer.DefInstance.lstProd.TopIndex = nTop
			frmTabTrailer.DefInstance.lstDiam.TopIndex = nTop
			frmTabTrailer.DefInstance.lstCyl.TopIndex = nTop
			frmTabTrailer.DefInstance.lstLever.TopIndex = nTop
			frmTabTrailer.DefInstance.lst100.TopIndex = nTop
			frmTabTrailer.DefInstance.lst200.TopIndex = nTop
			frmTabTrailer.DefInstance.lst300.TopIndex = nTop
		End If

	End Sub
	'*****************************************************************************
	Sub subTimer1Event_Tyre_Tab()

		Dim nTop As Short
		Dim nIndex As Short

		' lstFactor drives the vehicle tyre lists. lstDiam is compared and both lstDiam and
		' lstRadie are updated together.
		nIndex = frmTabTyre.DefInstance.lstFactor.SelectedIndex
		If frmTabTyre.DefInstance.lstDiam.SelectedIndex <> nIndex Then
			frmTabTyre.DefInstance.lstDiam.SelectedIndex = nIndex
			frmTabTyre.DefInstance.lstRadie.SelectedIndex = nIndex
		End If

		nTop = frmTabTyre.DefInstance.lstFactor.TopIndex
		If nTop <> frmTabTyre.DefInstance.lstDiam.TopIndex Then
			frmTabTyre.DefInstance.lstDiam.TopIndex = nTop
			frmTabTyre.DefInstance.lstRadie.TopIndex = nTop
		End If

	End Sub
	'*****************************************************************************
	Sub subTimer1Event_TyreTra_Tab()

		Dim nTop As Short
		Dim nIndex As Short

		' lstBrakeDiam drives the trailer tyre lists. lstDiam is compared and the other three
		' lists are updated together.
		nIndex = frmTabTyreTra.DefInstance.lstBrakeDiam.SelectedIndex
		If frmTabTyreTra.DefInstance.lstDiam.SelectedIndex <> nIndex Then
			frmTabTyreTra.DefInstance.lstDiam.SelectedIndex = nIndex
			frmTabTyreTra.DefInstance.lstRadie.SelectedIndex = nIndex
			frmTabTyreTra.DefInstance.lstFactor.SelectedIndex = nIndex
		End If

		nTop = frmTabTyreTra.DefInstance.lstBrakeDiam.TopIndex
		If nTop <> frmTabTyreTra.DefInstance.lstDiam.TopIndex Then
			frmTabTyreTra.DefInstance.lstDiam.TopIndex = nTop
			frmTabTyreTra.DefInstance.lstRadie.TopIndex = nTop
			frmTabTyreTra.DefInstance.lstFactor.TopIndex = nTop
		End If

	End Sub
	'*****************************************************************************
	Sub subTimer1Event_Veh_Tab()

		Dim nTop As Short
		Dim nIndex As Short

		' lstBrDiam drives the brake lists. lstType is compared and the other four lists are
		' updated together. subDel_VehBrake depends on this alignment when it reads every list at
		' one index.
		nIndex = frmTabVehicle.DefInstance.lstBrDiam.SelectedIndex
		If frmTabVehicle.DefInstance.lstType.SelectedIndex <> nIndex Then
			frmTabVehicle.DefInstance.lstType.SelectedIndex = nIndex
			frmTabVehicle.DefInstance.lstAxle.SelectedIndex = nIndex
			frmTabVehicle.DefInstance.lstCyl.SelectedIndex = nIndex
			frmTabVehicle.DefInstance.lstLever.SelectedIndex = nIndex
		End If

		nTop = frmTabVehicle.DefInstance.lstBrDiam.TopIndex
		If nTop <> frmTabVehicle.DefInstance.lstType.TopIndex Then
			frmTabVehicle.DefInstance.lstType.TopIndex = nTop
			frmTabVehicle.DefInstance.lstAxle.TopIndex = nTop
			frmTabVehicle.DefInstance.lstCyl.TopIndex = nTop
			frmTabVehicle.DefInstance.lstLever.TopIndex = nTop
		End If

	End Sub
	'*****************************************************************************
	Sub subVehicleTypeTab_Click(ByVal strProd As String, ByVal strVehicle_Driver As String)

		Dim strDatabase As String
		Dim nDBOption As Short
		Dim nEXIVOption As Short
		Dim nReadOnly As Short

		' Loads the brake rows for one product and driver into frmTabVehicle. It opens the
		' database with nReadOnly 0 and the axle-brake table, loads with form code 2, closes the
		' table and starts the sync timer.
		Cursor.Current = Cursors.WaitCursor

		strDatabase = "Brake"
		nDBOption = 0 'always 0 for mde-databases ?
		nEXIVOption = 0 'always 0 for mde-databases ?
		nReadOnly = 0

		'Open database
		If fnOpenDatabase(strDatabase, nDBOption, nEXIVOption, nReadOnly) = 0 Then
			Cursor.Current = Cursors.Default
			End
		End If

		TBOpenVehicle_Axle_Brake() 'open
		nFORM = 2
		' The driver key is passed first and the product second, together with globstrISO939. A
		' failed load shows text 175 and ends the process with the table still open.
		If fnGetTb_Vehicle_Axle_Brake_Rest(strVehicle_Driver, strProd, globstrISO939, nFORM) Then
			TBCloseVehicle_Axle_Brake()
			'int tab and show
			subInitiateVeh_Tab()
			Cursor.Current = Cursors.Default
			frmTabVehicle.DefInstance.Show()
			frmTabVehType.DefInstance.Hide()
		Else
			MessageBox.Show(globarrstrInfoTexts(175),
			  " ", MessageBoxButtons.OK, MessageBoxIcon.Stop) 'Inga hittades
			Cursor.Current = Cursors.Default
			End
		End If

	End Sub
	'*****************************************************************************
End Module
