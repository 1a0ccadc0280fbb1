Partial Module DBACCESS

	''' <summary>
	''' Requires tb_Vehicle_Axle_Brake to be open already. Returns False only when the recordset is
	''' at EOF on entry; otherwise it returns True even if no row matched.
	''' </summary>
	Function fnGetTb_Vehicle_Axle_Brake_Rest(ByVal strVehicle_Driver As String, ByVal strProduct As String, ByVal globstrISO939 As String, ByVal nFORM As Short) As Boolean

		' Get the rest after segregating with trailer
		Dim strAxle_Term As String
		Dim strAxle_Type As String
		Dim nBrake_Cyl As Short
		Dim nLever As Short
		Dim nBrake_Diam As Short

		' The EOF test runs before the index is set, so it checks the current position, not
		' whether the table is empty.
		If Not tb_Vehicle_Axle_Brake.EOF Then
			' The index is set before MoveFirst so rows arrive in axle_type_sort order, and the
			' form lists axles in that order.
			tb_Vehicle_Axle_Brake.Index = "axle_type_sort"
			tb_Vehicle_Axle_Brake.MoveFirst()
			'UPGRADE_WARNING: Procedure VEHICLE.subClearlst_BrakeAxlefrm may require additional investigation. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
			VEHICLE.subClearlst_BrakeAxlefrm()
			' Treat every record
			subClearFields_Veh()

			Do Until tb_Vehicle_Axle_Brake.EOF
				' Driver and iso939 must match exactly, but the product name is compared
				' case-insensitively.
				If tb_Vehicle_Axle_Brake.Fields("veh_driver").Value = strVehicle_Driver Then

					If UCase(tb_Vehicle_Axle_Brake.Fields("product_name").Value) = UCase(strProduct) Then

						If tb_Vehicle_Axle_Brake.Fields("iso939").Value = globstrISO939 Then

							strAxle_Type = LCase(Trim(CStr(tb_Vehicle_Axle_Brake.Fields("axle_type").Value)))
							' A null axle_term becomes an empty string. The three numeric fields
							' get no such handling, so a null or a value outside the Short range
							' makes CShort throw.
							If IsDBNull(tb_Vehicle_Axle_Brake.Fields("axle_term").Value) Then
								strAxle_Term = ""
							Else
								strAxle_Term = LCase(Trim(CStr(tb_Vehicle_Axle_Brake.Fields("axle_term").Value)))
							End If

							nBrake_Cyl = CShort(tb_Vehicle_Axle_Brake.Fields("brake_cyl").Value)
							nLever = CShort(tb_Vehicle_Axle_Brake.Fields("lever").Value)
							nBrake_Diam = CShort(tb_Vehicle_Axle_Brake.Fields("brake_diam").Value)

							' Any nFORM other than 1 or 2 still reads every row but adds nothing.
							Select Case nFORM
								Case 1
									subAddAxleBrake(strAxle_Type, strAxle_Term, nBrake_Cyl, nLever, nBrake_Diam)

								Case 2
									subAddAxleBrakeTab(strAxle_Type, strAxle_Term, nBrake_Cyl, nLever, nBrake_Diam)
							End Select
						End If
					End If
				End If

				tb_Vehicle_Axle_Brake.MoveNext()
			Loop
			Return True
		Else
			Return False
		End If

	End Function

	''' <summary>
	''' The table is reopened on every call. Rows are appended without clearing the list, so a
	''' second call lists every driver again.
	''' </summary>
	Function fnGetTb_Vehicle_Driver(ByVal nFORM As Short) As Boolean
		If tb_Vehicle_Driver IsNot Nothing Then tb_Vehicle_Driver.Close()
		tb_Vehicle_Driver = db_Brake.OpenRecordset("Vehicle_Driver", DAO.RecordsetTypeEnum.dbOpenTable)
		' Get the product names in the Driver table
		Dim bStatus As Boolean
		If Not tb_Vehicle_Driver.EOF Then
			tb_Vehicle_Driver.MoveFirst()
			bStatus = False
			Do Until tb_Vehicle_Driver.EOF
				If nFORM = 4 Then
					'UPGRADE_WARNING: Couldn't resolve default property of object tb_Vehicle_Driver.Fields(veh_driver).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
					frmTabVehType.DefInstance.lstAxleNo.Items.Add(tb_Vehicle_Driver.Fields("veh_driver").Value) 'Open form
					bStatus = True
				ElseIf nFORM = 3 Then
					'UPGRADE_WARNING: Couldn't resolve default property of object tb_Vehicle_Driver.Fields(veh_driver).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
					frmVehicleType.DefInstance.lstAxleNo.Items.Add(tb_Vehicle_Driver.Fields("veh_driver").Value)
					bStatus = True
				ElseIf nFORM = 10 Then
					'UPGRADE_WARNING: Couldn't resolve default property of object tb_Vehicle_Driver.Fields(veh_driver).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
					frmVehAxle.DefInstance.lstAxleNo.Items.Add(tb_Vehicle_Driver.Fields("veh_driver").Value)
					bStatus = True
				End If
				tb_Vehicle_Driver.MoveNext()
			Loop

		End If
		' True only when nFORM is 3, 4 or 10 and the table has at least one row.
		Return bStatus

	End Function


	Function fnGetTb_Vehicle_Prod(ByRef globstrISO939 As String, ByRef nFORM As Short) As Boolean


		' Get the product names in the Product table
		Dim tb_Vehicle_Prodloc As DAO.Recordset
		Dim strTemp As String
		tb_Vehicle_Prodloc = db_Brake.OpenRecordset("Vehicle_Prod", DAO.RecordsetTypeEnum.dbOpenDynaset)

		If Not tb_Vehicle_Prodloc.EOF Then
			tb_Vehicle_Prodloc.MoveFirst()
			' Only forms 3, 4 and 9 have their list cleared, and only when the table has rows.
			Select Case nFORM
				Case 3
					frmVehicleType.DefInstance.lstProd.Items.Clear()
				Case 4
					frmTabVehType.DefInstance.lstProd.Items.Clear()
				Case 9
					frmVehProduct.DefInstance.lstProd.Items.Clear()
			End Select
			Do Until tb_Vehicle_Prodloc.EOF
				'UPGRADE_WARNING: Couldn't resolve default property of object tb_Vehicle_Prodloc.Fields(iso939).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				If tb_Vehicle_Prodloc.Fields("iso939").Value = globstrISO939 Then
					'UPGRADE_WARNING: Couldn't resolve default property of object tb_Vehicle_Prodloc.Fields(product_name).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
					strTemp = FixedLength(LCase(Trim(CStr(tb_Vehicle_Prodloc.Fields("product_name").Value))), 15)
					' Names are lower-cased before display, whatever case is stored.
					Select Case nFORM
						Case 3
							frmVehicleType.DefInstance.lstProd.Items.Add((strTemp))
						Case 4
							frmTabVehType.DefInstance.lstProd.Items.Add((strTemp))
						Case 9
							frmVehProduct.DefInstance.lstProd.Items.Add((strTemp))
						Case Else
							' Err.Number and nFORM are joined with no separator. For example, 0
							' and 5 give "Errno 05".
							Msg = globarrstrInfoTexts(174) & " Errno " & Err.Number & nFORM
							MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
							' With an unknown nFORM, the first row matching the ISO code ends the
							' scan with False.
							tb_Vehicle_Prodloc.Close()
							Return False
					End Select
				End If
				tb_Vehicle_Prodloc.MoveNext()
			Loop

			tb_Vehicle_Prodloc.Close()
			Return True
		Else
			tb_Vehicle_Prodloc.Close()
			Return False
		End If

	End Function

	''' <summary>
	''' Filters on arrstrType(nHighestNumber), so that global must be set before the call.
	''' </summary>
	Function fnGetTbVehicle_Brake_Diam(ByRef strISO939 As String, ByRef strProduct As String) As Boolean
		' Get the brake diam in the Vehicle_Brake_Diam table

		ReDim arrstrSaveDiam(4)
		' Both arrays are sized 0..4 and filling starts at 1. Slot 0 stays empty, and at most four
		' diameters fit per product and axle type.
		ReDim arrstrSaveDiam_tum(4)
		If tb_Vehicle_Brake_Diam IsNot Nothing Then tb_Vehicle_Brake_Diam.Close()
		tb_Vehicle_Brake_Diam = db_Brake.OpenRecordset("Vehicle_Brake_Diam", DAO.RecordsetTypeEnum.dbOpenTable)
		nIndBrakeDiam = 0

		Do Until tb_Vehicle_Brake_Diam.EOF
			'UPGRADE_WARNING: Couldn't resolve default property of object tb_Vehicle_Brake_Diam.Fields(iso939).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			If tb_Vehicle_Brake_Diam.Fields("iso939").Value = strISO939 Then
				'UPGRADE_WARNING: Couldn't resolve default property of object tb_Vehicle_Brake_Diam.Fields(product_name).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				If tb_Vehicle_Brake_Diam.Fields("product_name").Value = strProduct Then
					'UPGRADE_WARNING: Couldn't resolve default property of object tb_Vehicle_Brake_Diam.Fields(axle_type).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
					If tb_Vehicle_Brake_Diam.Fields("axle_type").Value = arrstrType(nHighestNumber) AndAlso nIndBrakeDiam < UBound(arrstrSaveDiam) Then
						nIndBrakeDiam = nIndBrakeDiam + 1
						'UPGRADE_WARNING: Str has been upgraded to support display formatting and return Locale-specific values. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6B35FFBC-C7C3-4B2E-8D2F-91D8AA444202"'
						arrstrSaveDiam(nIndBrakeDiam) = Str(tb_Vehicle_Brake_Diam.Fields("brake_diam").Value)
						'UPGRADE_WARNING: Couldn't resolve default property of object tb_Vehicle_Brake_Diam.Fields(brake_diam_tum).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
						arrstrSaveDiam_tum(nIndBrakeDiam) = tb_Vehicle_Brake_Diam.Fields("brake_diam_tum").Value
					End If
				End If
			End If
			tb_Vehicle_Brake_Diam.MoveNext()

		Loop
		' The result depends on the axle list of frmVehicleType, not on how many diameters were
		' found.
		If frmVehicleType.DefInstance.lstAxleNo.Items.Count > 0 Then
			Return True
		Else
			Return False
		End If
	End Function
	Function fnOpenDatabase(ByRef sDataBase As String, ByRef iExclusive As Short, ByRef iReadOnly As Short, ByRef iOpen As Short) As Boolean

		'strDatabasePath stores the complete path to the brake database
		Dim strDataBasePath As String
		Dim app As New DAO.DBEngine
		' ************************************************
		' If the selected database is the Brake database
		' ************************************************
		On Error GoTo Init_error

		' Only "Brake" opens a database. Any other name shows a message only when iOpen is
		' nonzero, and still returns True.
		If sDataBase = "Brake" Then
			' A nonzero iOpen closes the current handle first, so db_Brake is replaced rather than
			' opened twice.
			If iOpen Then db_Brake.Close()
			Dim strFolderPath As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Tech Tool\Toolbox\Brake\"
			strDataBasePath = strFolderPath + "\" + "brake.mdb"
			db_Brake = app.OpenDatabase(strDataBasePath, iExclusive, iReadOnly, ";pwd=<database password>")

		Else
			If iOpen Then
				Msg = "Can't open database "
				MsgBox(Msg)
			End If
		End If

		Return True

Init_error:
		' Codes 53, 68 and 76 leave the message empty, so the critical box appears with no text.
		Select Case Err.Number
			Case 53
				Msg = ""
			Case 68
				Msg = ""
			Case 76
				Msg = ""
			Case Else
				Msg = "Can't open Database " & sDataBase & " Errno  " & CStr(Err.Number)
		End Select
		MsgBox(Msg, MsgBoxStyle.Critical)
		' Resume clears the error state before returning False.
		Resume Leave
Leave:
		Return False

	End Function

	''' <summary>
	''' Text rows are keyed by id, ISO code and a sequence number that starts at 1. Reading stops at
	''' the first missing number, so any row after a gap is ignored.
	''' </summary>
	Function fnReadTextEntry(ByRef strtextid As String, ByRef globstrISO939 As String) As String

		Dim strTextRow As String
		Dim tempString As String


		If tb_Texts IsNot Nothing Then tb_Texts.Close()
		tb_Texts = db_Brake.OpenRecordset("Texts", DAO.RecordsetTypeEnum.dbOpenTable)
		tb_Texts.Index = "PrimaryKey"

		Dim nn As Short = 1

		' Initialize returning string
		strTextRow = ""
		tb_Texts.Seek("=", strtextid, globstrISO939, nn)

		Do Until tb_Texts.NoMatch

			tempString = CStr(tb_Texts.Fields("text").Value)

			' strTextRow ="Total vikt   | kg"
			strTextRow = strTextRow & Trim(tempString) & Space(1)

			nn = nn + 1

			tb_Texts.Seek("=", strtextid, globstrISO939, nn)
		Loop

		Dim strRetTemp As String = RTrim(strTextRow)

		' Set to False when no row exists for the id and language, so callers can tell an empty
		' result from a real text.
		bEveryThingsOK = Not String.IsNullOrEmpty(strRetTemp)

		Return strRetTemp

	End Function
	Function fnSeekTB_File(ByVal strRegno As String, ByVal strDescrip As String) As Boolean
		Dim nVtc_Owner As Short
		TBOpen_Files()
		tb_Files.Index = "PrimaryKey"
		' Only the registration number is trimmed before the key lookup.
		tb_Files.Seek("=", Trim(strRegno))
		If Not tb_Files.NoMatch Then
			'UPGRADE_WARNING: Couldn't resolve default property of object tb_Files.Fields(filename).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			frmDelFile.DefInstance.lbRegNo.Text = tb_Files.Fields("filename").Value
			'UPGRADE_WARNING: Couldn't resolve default property of object tb_Files.Fields(description).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			If tb_Files.Fields("description").Value <> "" Then
				'UPGRADE_WARNING: Couldn't resolve default property of object tb_Files.Fields(description).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				frmDelFile.DefInstance.lbDescrip.Text = tb_Files.Fields("description").Value
			Else
				frmDelFile.DefInstance.lbDescrip.Text = ""
			End If
			'UPGRADE_WARNING: Couldn't resolve default property of object tb_Files.Fields(vtc_owner).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			nVtc_Owner = tb_Files.Fields("vtc_owner").Value
			' Only owner value 20 allows deletion. Every other owner gets message 179.
			If nVtc_Owner = 20 Then 'Vtc product
				fnSeekTB_File = True
			Else
				Msg = globarrstrInfoTexts(179)
				'' "Texten skall inte raderas!")
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnSeekTB_File = False
			End If
		Else
			'' "Raden kunde inte hittas!"
			Msg = globarrstrInfoTexts(178)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			fnSeekTB_File = False
		End If
		' The timer is re-enabled on every path, whether the record was found, refused or missing.
		frmTabFiles.DefInstance.Timer1.Enabled = True

	End Function
	Function fnSeekTB_Trailer(ByVal strAxle_Term As String, ByVal nBrake_Diam As Short, ByVal nBrake_Cyl As Short, ByVal nLever As Short) As Boolean

		Dim nVtc_Owner As Short
		TBOpenTrailer_Brake()
		tb_Trailer_Brake.Index = "PrimaryKey"
		' The key uses the global ISO code, not a parameter, and trims it for the lookup.
		tb_Trailer_Brake.Seek("=", Trim(strAxle_Term), nBrake_Diam, nBrake_Cyl, nLever, Trim(globstrISO939))
		If Not tb_Trailer_Brake.NoMatch Then
			'UPGRADE_WARNING: Couldn't resolve default property of object tb_Trailer_Brake.Fields(iso939). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			If tb_Trailer_Brake.Fields("iso939").Value = globstrISO939 Then
				'UPGRADE_WARNING: Couldn't resolve default property of object tb_Trailer_Brake.Fields(axle_term). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				frmDelTrailer.DefInstance.lbAxle.Text = tb_Trailer_Brake.Fields("axle_term").Value
				'UPGRADE_WARNING: Couldn't resolve default property of object tb_Trailer_Brake.Fields(brake_diam). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				frmDelTrailer.DefInstance.lbBrakeDiam.Text = tb_Trailer_Brake.Fields("brake_diam").Value
				'UPGRADE_WARNING: Couldn't resolve default property of object tb_Trailer_Brake.Fields(brake_cyl). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				frmDelTrailer.DefInstance.lbBrakeCyl.Text = tb_Trailer_Brake.Fields("brake_cyl").Value
				'UPGRADE_WARNING: Couldn't resolve default property of object tb_Trailer_Brake.Fields(lever). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				frmDelTrailer.DefInstance.lbLever.Text = tb_Trailer_Brake.Fields("lever").Value
				'UPGRADE_WARNING: Couldn't resolve default property of object tb_Trailer_Brake.Fields(vtc_owner).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				nVtc_Owner = tb_Trailer_Brake.Fields("vtc_owner").Value
				If nVtc_Owner = 20 Then 'Vtc product
					fnSeekTB_Trailer = True
				Else
					Msg = globarrstrInfoTexts(179)
					'' "Texten skall inte raderas!")
					MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
					fnSeekTB_Trailer = False
				End If
			Else
				'' "Raden kunde inte hittas!"
				Msg = globarrstrInfoTexts(178)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnSeekTB_Trailer = False
			End If
		Else
			'' "Raden kunde inte hittas!"
			Msg = globarrstrInfoTexts(178)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			fnSeekTB_Trailer = False
		End If
		' Re-enabled on every path, as in the file lookup.
		frmTabTrailer.DefInstance.Timer1.Enabled = True

	End Function
	Function fnSeekTB_Tyre(ByVal strTyreDiam As String, ByVal strTyreRadie As String, ByVal gTyreFactor As Single) As Boolean

		Dim nVtc_Owner As Short
		TBOpen_Tyre()
		tb_Tyre.Index = "PrimaryKey"
		' Both key parts are passed untrimmed, so the strings must match the stored key exactly.
		tb_Tyre.Seek("=", strTyreDiam, strTyreRadie)
		If Not tb_Tyre.NoMatch Then
			'UPGRADE_WARNING: Couldn't resolve default property of object tb_Tyre.Fields(tyre_diam).Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			frmDelTyre.DefInstance.lbDiam.Text = tb_Tyre.Fields("tyre_diam").Value
			'UPGRADE_WARNING: Couldn't resolve default property of object tb_Tyre.Fields(tyre_radie). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			frmDelTyre.DefInstance.lbRadie.Text = tb_Tyre.Fields("tyre_radie").Value
			'UPGRADE_WARNING: Couldn't resolve default property of object tb_Tyre.Fields(vtc_owner). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			nVtc_Owner = tb_Tyre.Fields("vtc_owner").Value
			'UPGRADE_WARNING: Couldn't resolve default property of object tb_Tyre.Fields(tyre_factor). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			frmDelTyre.DefInstance.lbFactor.Text = tb_Tyre.Fields("tyre_factor").Value / 100
			If nVtc_Owner = 20 Then 'Vtc product
				fnSeekTB_Tyre = True
			Else
				Msg = globarrstrInfoTexts(179)
				'' "Texten skall inte raderas!")
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnSeekTB_Tyre = False
			End If
		Else
			'' "Raden kunde inte hittas!"
			Msg = globarrstrInfoTexts(178)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			fnSeekTB_Tyre = False
		End If
		' Re-enabled on every path, as in the other lookups.
		frmTabTyre.DefInstance.Timer1.Enabled = True

	End Function

End Module
