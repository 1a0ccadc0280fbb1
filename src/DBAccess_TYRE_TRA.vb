' Looks up single records in the tyre, vehicle-axle, axle-brake and product tables, shows their
' values on the matching delete forms, and returns True only when the record's vtc_owner equals
' 20. Otherwise it shows one of the globarrstrInfoTexts messages and returns False. Two routines
' delete matching axle-brake rows instead of showing them. Each lookup first calls its TBOpen
' routine and sets the table's Index before Seek, because Seek matches its values against the
' columns of the current index. The Sub helpers append one record across parallel list boxes, so
' the same list index refers to the same record in every list.
Partial Module DBACCESS
	
	Public Function fnSeekTB_TyreTra(ByVal strTyreDiam As String, ByVal strTyreRadie As String, ByVal strBrakeDiam As String) As Boolean
		Dim nVtc_Owner As Short
		
		TBOpen_TyreTra()
		' Seek values must follow the PrimaryKey column order: tyre diameter, radie, then brake
		' diameter.
		tb_TyreTra.Index = "PrimaryKey"
		tb_TyreTra.Seek("=", strTyreDiam, strTyreRadie, strBrakeDiam)
		
		' The labels are filled before the owner check, so they show the record even when False is
		' returned.
		If Not tb_TyreTra.NoMatch Then
			frmDelTyreTra.DefInstance.lbDiam.Text = CStr(tb_TyreTra.Fields("tyre_diam").Value)
			frmDelTyreTra.DefInstance.lbRadie.Text = CStr(tb_TyreTra.Fields("tyre_radie").Value)
			' tyre_factor is stored multiplied by 100; a stored 125 is shown as "1.25", because
			' "Fixed" gives two decimals.
			frmDelTyreTra.DefInstance.lbFactor.Text = Format(tb_TyreTra.Fields("tyre_factor").Value / 100, "Fixed")
			frmDelTyreTra.DefInstance.lbBrakeDiam.Text = CStr(tb_TyreTra.Fields("brake_diam").Value)
			nVtc_Owner = tb_TyreTra.Fields("vtc_owner").Value
			If nVtc_Owner = 20 Then
				fnSeekTB_TyreTra = True
			Else
				' Text 179 is used when the record exists but vtc_owner is not 20; text 178 is
				' used when no record matches.
				Msg = globarrstrInfoTexts(179)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnSeekTB_TyreTra = False
			End If
		Else
			Msg = globarrstrInfoTexts(178)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			fnSeekTB_TyreTra = False
		End If
		' Timer1 is re-enabled on every path, whether or not a record matched.
		frmTabTyreTra.DefInstance.Timer1.Enabled = True
		
	End Function
	
	Public Function fnSeekTB_VehAxle(ByVal strAxleNo As String) As Boolean
		Dim nVtc_Owner As Short
		
		TBOpenVehicle_Driver()
		tb_Vehicle_Driver.Index = "PrimaryKey"
		' The key is trimmed and lowercased before seeking, so " Axle1 " is sought as "axle1".
		tb_Vehicle_Driver.Seek("=", LCase(Trim(strAxleNo)))
		
		If Not tb_Vehicle_Driver.NoMatch Then
			frmDelVehAxle.DefInstance.lblAxle.Text = CStr(tb_Vehicle_Driver.Fields("veh_driver").Value)
			frmDelVehAxle.DefInstance.lblAxleNo.Text = CStr(tb_Vehicle_Driver.Fields("axle_tot").Value)
			nVtc_Owner = tb_Vehicle_Driver.Fields("vtc_owner").Value
			If nVtc_Owner = 20 Then
				fnSeekTB_VehAxle = True
			Else
				Msg = globarrstrInfoTexts(179)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnSeekTB_VehAxle = False
			End If
		Else
			Msg = globarrstrInfoTexts(178)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			fnSeekTB_VehAxle = False
		End If
		
	End Function
	
	''' <summary>
	''' Deletes every axle-brake row whose veh_driver equals the argument, ignoring case, whose
	''' iso939 equals globstrISO939 and whose vtc_owner is 20. It returns True whether or not any
	''' row was deleted.
	''' </summary>
	Public Function fnSeekTB_VehAxleBrake(ByVal strVehDriver As String) As Boolean
		
		TBOpenVehicle_Axle_Brake()
		tb_Vehicle_Axle_Brake.Index = "veh_driver"
		tb_Vehicle_Axle_Brake.Seek("=", strVehDriver)
		
		' The EOF test only decides whether to loop. MoveFirst then restarts at the first record
		' in veh_driver order, so the whole table is walked and the field checks pick the rows.
		If Not tb_Vehicle_Axle_Brake.EOF Then
			tb_Vehicle_Axle_Brake.MoveFirst()
			Do While Not tb_Vehicle_Axle_Brake.EOF
				If Not tb_Vehicle_Axle_Brake.NoMatch Then
					' CompareMethod.Text ignores case, so "Truck" matches "truck". Appending ""
					' turns the field value into a string before the comparison.
					If tb_Vehicle_Axle_Brake.Fields("iso939").Value = globstrISO939 And StrComp(tb_Vehicle_Axle_Brake.Fields("veh_driver").Value & "", strVehDriver, CompareMethod.Text) = 0 Then
						Dim nVtc_Owner As Short = tb_Vehicle_Axle_Brake.Fields("vtc_owner").Value
						If nVtc_Owner = 20 Then
							'delete all matches. Vehicle = veh_driver.
							tb_Vehicle_Axle_Brake.Delete()
						End If
					End If
				End If
				tb_Vehicle_Axle_Brake.MoveNext()
			Loop 
		End If
		fnSeekTB_VehAxleBrake = True
		
		frmTabVehicle.DefInstance.Timer1.Enabled = True
	End Function
	
	''' <summary>
	''' Same scan-and-delete as fnSeekTB_VehAxleBrake, keyed on product_name; it does not re-enable
	''' any timer.
	''' </summary>
	Public Function fnSeekTB_VehAxleBrake_Prod(ByVal strProd_name As String) As Boolean
		Dim nVtc_Owner As Short
		
		TBOpenVehicle_Axle_Brake()
		tb_Vehicle_Axle_Brake.Index = "product_name"
		tb_Vehicle_Axle_Brake.Seek("=", strProd_name)
		
		If Not tb_Vehicle_Axle_Brake.EOF Then
			tb_Vehicle_Axle_Brake.MoveFirst()
			Do While Not tb_Vehicle_Axle_Brake.EOF
				If Not tb_Vehicle_Axle_Brake.NoMatch Then
					If tb_Vehicle_Axle_Brake.Fields("iso939").Value = globstrISO939 And StrComp(tb_Vehicle_Axle_Brake.Fields("product_name").Value & "", strProd_name, CompareMethod.Text) = 0 Then
						nVtc_Owner = tb_Vehicle_Axle_Brake.Fields("vtc_owner").Value
						If nVtc_Owner = 20 Then
							'delete all matches. Product_name.
							tb_Vehicle_Axle_Brake.Delete()
						End If
					End If
				End If
				tb_Vehicle_Axle_Brake.MoveNext()
			Loop 
		End If
		fnSeekTB_VehAxleBrake_Prod = True
	End Function
	
	''' <summary>
	''' Seeks by a seven-part key in this order: driver, product, vehicle type, cylinder, lever,
	''' brake diameter and the trimmed ISO code.
	''' </summary>
	Public Function fnSeekTB_VehBrake(ByVal nLever As Short, ByVal strVehType As String, ByVal strAxle As String, ByVal nCyl As Short, ByVal strDriver As String, ByVal strProd As String, ByVal gBrakeDiam As Single) As Boolean
		Dim nVtc_Owner As Short
		
		TBOpenVehicle_Axle_Brake()
		tb_Vehicle_Axle_Brake.Index = "PrimaryKey"
		tb_Vehicle_Axle_Brake.Seek("=", strDriver, strProd, strVehType, nCyl, nLever, gBrakeDiam, Trim(globstrISO939))
		
		If Not tb_Vehicle_Axle_Brake.NoMatch Then
			' The stored iso939 is compared with the untrimmed globstrISO939. A mismatch gets the
			' same text 178 as a failed seek.
			If tb_Vehicle_Axle_Brake.Fields("iso939").Value = globstrISO939 Then
				frmDelVehBrake.DefInstance.lblType.Text = CStr(tb_Vehicle_Axle_Brake.Fields("veh_driver").Value)
				frmDelVehBrake.DefInstance.lblProduct.Text = CStr(tb_Vehicle_Axle_Brake.Fields("product_name").Value)
				frmDelVehBrake.DefInstance.lblAxleType.Text = CStr(tb_Vehicle_Axle_Brake.Fields("axle_type").Value)
				' A null axle_term is shown as an empty label instead of being passed to CStr.
				If IsDBNull(tb_Vehicle_Axle_Brake.Fields("axle_term").Value) Then
					frmDelVehBrake.DefInstance.lblAxleTerm.Text = ""
				Else
					frmDelVehBrake.DefInstance.lblAxleTerm.Text = CStr(tb_Vehicle_Axle_Brake.Fields("axle_term").Value)
				End If
				frmDelVehBrake.DefInstance.lblBrakeCyl.Text = CStr(tb_Vehicle_Axle_Brake.Fields("brake_cyl").Value)
				frmDelVehBrake.DefInstance.lblLever.Text = CStr(tb_Vehicle_Axle_Brake.Fields("lever").Value)
				frmDelVehBrake.DefInstance.lblDiam.Text = CStr(tb_Vehicle_Axle_Brake.Fields("brake_diam").Value)
				nVtc_Owner = tb_Vehicle_Axle_Brake.Fields("vtc_owner").Value
				If nVtc_Owner = 20 Then
					fnSeekTB_VehBrake = True
				Else
					Msg = globarrstrInfoTexts(179)
					MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
					fnSeekTB_VehBrake = False
				End If
			Else
				Msg = globarrstrInfoTexts(178)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnSeekTB_VehBrake = False
			End If
		Else
			Msg = globarrstrInfoTexts(178)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			fnSeekTB_VehBrake = False
		End If
		' frmTabVehicle's Timer1 is enabled on every path.
		frmTabVehicle.DefInstance.Timer1.Enabled = True
	End Function
	
	Public Function fnSeekTB_VehProd(ByVal strProd As String) As Boolean
		Dim nVtc_Owner As Short
		
		TBOpenVehicle_Prod()
		tb_Vehicle_Prod.Index = "PrimaryKey"
		' The product is trimmed and lowercased, and the trimmed ISO code is the second key part.
		tb_Vehicle_Prod.Seek("=", LCase(Trim(strProd)), Trim(globstrISO939))
		
		If Not tb_Vehicle_Prod.NoMatch Then
			If tb_Vehicle_Prod.Fields("iso939").Value = globstrISO939 Then
				frmDelVehProd.DefInstance.lbProduct.Text = CStr(tb_Vehicle_Prod.Fields("product_name").Value)
				nVtc_Owner = tb_Vehicle_Prod.Fields("vtc_owner").Value
				If nVtc_Owner = 20 Then
					fnSeekTB_VehProd = True
				Else
					Msg = globarrstrInfoTexts(179)
					MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
					fnSeekTB_VehProd = False
				End If
			Else
				Msg = globarrstrInfoTexts(178)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnSeekTB_VehProd = False
			End If
		Else
			Msg = globarrstrInfoTexts(178)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			fnSeekTB_VehProd = False
		End If
		
	End Function
	
	''' <summary>
	''' Adds one axle-brake row across the five frmBrakeAxle lists. Str puts a leading space before
	''' non-negative numbers, so 12 is shown as " 12".
	''' </summary>
	Public Sub subAddAxleBrake(ByVal sType As String, ByVal sTerm As String, ByVal nBrake_Cyl As Short, ByVal nLever As Short, ByVal nBrake_Diam As Short)
		frmBrakeAxle.DefInstance.lstType.Items.Add(sType)
		frmBrakeAxle.DefInstance.lstAxle.Items.Add(sTerm)
		frmBrakeAxle.DefInstance.lstCyl.Items.Add(Str(nBrake_Cyl))
		frmBrakeAxle.DefInstance.lstLever.Items.Add(Str(nLever))
		frmBrakeAxle.DefInstance.lstBrDiam.Items.Add(Str(nBrake_Diam))
	End Sub
	
	''' <summary>
	''' Same row layout as subAddAxleBrake, filling the lists on frmTabVehicle instead.
	''' </summary>
	Public Sub subAddAxleBrakeTab(ByVal sType As String, ByVal sTerm As String, ByVal nBrake_Cyl As Short, ByVal nLever As Short, ByVal nBrake_Diam As Short)
		frmTabVehicle.DefInstance.lstType.Items.Add(sType)
		frmTabVehicle.DefInstance.lstAxle.Items.Add(sTerm)
		frmTabVehicle.DefInstance.lstCyl.Items.Add(Str(nBrake_Cyl))
		frmTabVehicle.DefInstance.lstLever.Items.Add(Str(nLever))
		frmTabVehicle.DefInstance.lstBrDiam.Items.Add(Str(nBrake_Diam))
	End Sub
	
	''' <summary>
	''' Adds a description and its registration number at the same index of the two lists.
	''' </summary>
	Public Sub subAddMulti_Files(ByVal strDescrip As String, ByVal strRegno As String)
		frmFetchTruck.DefInstance.lstDescrip.Items.Add(strDescrip)
		frmFetchTruck.DefInstance.lstRegNo.Items.Add(strRegno)
	End Sub
	
	Public Sub subAddMulti_FilesTab(ByVal strDescrip As String, ByVal strRegno As String)
		frmTabFiles.DefInstance.lstDescrip.Items.Add(strDescrip)
		frmTabFiles.DefInstance.lstRegNo.Items.Add(strRegno)
	End Sub
	
	Public Sub subAddMulti_Tab(ByRef sDiam As String, ByRef sRadie As String, ByRef sFactor As String)
		Dim sNum As Single
		Dim sNumStr As String
		
		sNumStr = "#####0.00"
		' Val reads the leading number of the text, so "250" becomes 2.5 and is shown as "2.50",
		' while "abc" becomes 0 and is shown as "0.00".
		sNum = CSng(Val(sFactor) / 100)
		frmTabTyre.DefInstance.lstDiam.Items.Add(sDiam)
		frmTabTyre.DefInstance.lstRadie.Items.Add(sRadie)
		frmTabTyre.DefInstance.lstFactor.Items.Add(Format(sNum, sNumStr))
		
	End Sub
	
	''' <summary>
	''' Same factor scaling as subAddMulti_Tab, with an extra brake diameter list kept in step.
	''' </summary>
	Public Sub subAddMulti_TabTra(ByRef sDiam As String, ByRef sRadie As String, ByRef sFactor As String, ByRef sBrake As String)
		Dim sNum As Single
		Dim sNumStr As String
		
		sNumStr = "#####0.00"
		sNum = CSng(Val(sFactor) / 100)
		frmTabTyreTra.DefInstance.lstDiam.Items.Add(sDiam)
		frmTabTyreTra.DefInstance.lstRadie.Items.Add(sRadie)
		frmTabTyreTra.DefInstance.lstFactor.Items.Add(Format(sNum, sNumStr))
		frmTabTyreTra.DefInstance.lstBrakeDiam.Items.Add(sBrake)
		
	End Sub
	
	Public Sub subAddMulti_Tra(ByRef sDiam As String, ByRef sRadie As String, ByRef sFactor As String)
		frmBrakeTra.DefInstance.lstDiam.Items.Add(sDiam)
		' The radie list holds a cListBoxItem built from the factor as an integer and the radie
		' text; CInt raises an error if sFactor is not numeric.
		frmBrakeTra.DefInstance.lstRadie.Items.Add(New UTIL.cListBoxItem(CInt(sFactor), sRadie))
	End Sub
	
    ''' <summary>
    ''' Same entry layout as subAddMulti_Tra, filling the lists on frmBrakeAxle.
    ''' </summary>
    Public Sub subAddMultiTyre(ByRef sDiam As String, ByRef sRadie As String, ByRef sFactor As String)
        frmBrakeAxle.DefInstance.lstDiam.Items.Add(sDiam)
        frmBrakeAxle.DefInstance.lstRadie.Items.Add(New UTIL.cListBoxItem(CInt(sFactor), sRadie))
    End Sub
End Module
