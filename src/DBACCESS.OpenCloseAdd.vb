Imports dao

Module DBACCESS
	Public Sub subSortTyreList()

		' Dimensions
		Dim arrKey(500) As String
		Dim arrTyre(500) As String ' Array for tyresize
	End Sub

	''' <summary>
	''' Writes the description to the current record of tb_Files, which must already be open and
	''' positioned.
	''' </summary>
	Public Sub subUpdateDBFile(strDescrip As String)

		' The null case is tested first so the comparison below never sees a DBNull value.
		If (IsDBNull(tb_Files.Fields("description").Value)) Then
			' A blank description leaves a null field null instead of storing an empty string.
			If (Trim(strDescrip) <> "") Then
				tb_Files.Edit()
				tb_Files.Fields ("description").Value = Trim (strDescrip)
				tb_Files.Update
			End If
		Else
			' Only the new text is trimmed. A stored value with extra spaces differs from it and
			' is rewritten.
			If (tb_Files.Fields("description").Value <> Trim(strDescrip)) Then
				' Edit and Update run only when the text changes, so an unchanged description
				' causes no write.
				tb_Files.Edit
				tb_Files.Fields ("description").Value = Trim(strDescrip)
				tb_Files.Update
			End If
		End If

	End Sub

	Public Sub DBClose()

		'===========================================================
		'  Close the database BRAKE
		'===========================================================

		db_Brake.Close
	End Sub

	Public Sub TBClose_Files()

		'===========================================================
		'  Close the table FILES
		'===========================================================

		tb_Files.Close
	End Sub

	Public Sub TBClose_Tyre()

		'===========================================================
		'  Close the table TYRE
		'===========================================================

		tb_Tyre.Close
	End Sub

	Public Sub TBClose_TyreTra()

		'===========================================================
		'  Close the table TyreTra
		'===========================================================

		tb_TyreTra.Close
	End Sub

	Public Sub TBClose_TyreVeh()

		'===========================================================
		'  Close the table TyreVeh
		'===========================================================

		tb_TyreVeh.Close
	End Sub

	Public Sub TBCloseLaw_limit()

		'===========================================================
		'  Close the table LAW_LIMIT
		'===========================================================

		tb_Law_Limit.Close ' Close Table
	End Sub


	Public Sub TBCloseTexts()

		'===========================================================
		'  Close the table TEXTS
		'===========================================================

		tb_Texts.Close
	End Sub
	Public Sub TBCloseTrailer_Brake()

		'===========================================================
		'  Close the table TRAILER_BRAKE
		'===========================================================

		tb_Trailer_Brake.Close
	End Sub
	Public Sub TBCloseVehicle_Axle_Brake()

		'===========================================================
		'  Close the table VEHICLE_AXLE_BRAKE
		'===========================================================

		tb_Vehicle_Axle_Brake.Close
	End Sub
	Public Sub TBCloseVehicle_Driver()

		'===========================================================
		'  Close the table VEHICLE_DRIVER
		'===========================================================

		tb_Vehicle_Driver.Close
	End Sub
	Public Sub TBCloseVehicle_Prod()

		'===========================================================
		'  Close the table VEHICLE_PROD
		'===========================================================

		tb_Vehicle_Prod.Close
	End Sub
	Public Sub TBOpen_Files()

		'===========================================================
		'  Open the table FILES
		'===========================================================

		tb_Files = db_Brake.OpenRecordset ("files", RecordsetTypeEnum.dbOpenTable)
	End Sub
	Public Sub TBOpen_Tyre()

		'===========================================================
		'  Open the table TYRE
		'===========================================================

		tb_Tyre = db_Brake.OpenRecordset ("Tyre", RecordsetTypeEnum.dbOpenTable)
	End Sub

	''' <summary>
	''' The routine name says TyreTra, but the table opened is Trailer_Tyre.
	''' </summary>
	Public Sub TBOpen_TyreTra()

		'===========================================================
		'  Open the table TyreTra
		'===========================================================

		tb_TyreTra = db_Brake.OpenRecordset ("Trailer_Tyre", RecordsetTypeEnum.dbOpenTable)
	End Sub

	''' <summary>
	''' This opens the same Tyre table as TBOpen_Tyre into a separate recordset with its own current
	''' record.
	''' </summary>
	Public Sub TBOpen_TyreVeh()

		'===========================================================
		'  Open the table TyreVeh
		'===========================================================

		tb_TyreVeh = db_Brake.OpenRecordset ("Tyre", RecordsetTypeEnum.dbOpenTable)
	End Sub

	Public Sub TBOpenLaw_Limit()

		'===========================================================
		'  Open the table LAW_LIMIT
		'===========================================================

		tb_Law_Limit = db_Brake.OpenRecordset ("law_limit", RecordsetTypeEnum.dbOpenTable)
	End Sub

	Public Sub TBOpenTexts()

		'===========================================================
		'  Open the table TEXTS
		'===========================================================

		tb_Texts = db_Brake.OpenRecordset ("Texts", RecordsetTypeEnum.dbOpenTable)
	End Sub

	Public Sub TBOpenTrailer_Brake()

		'===========================================================
		'  Open the table TRAILER_BRAKE
		'===========================================================

		tb_Trailer_Brake = db_Brake.OpenRecordset ("Trailer_Brake", RecordsetTypeEnum.dbOpenTable)
		' Seek on this recordset needs an index. BrakeDiam stays current until
		' fnAddTb_Trailer_Brake changes it.
		tb_Trailer_Brake.Index = "BrakeDiam"
	End Sub

	Public Sub TBOpenVehicle_Axle_Brake()

		'===========================================================
		'  Open the table VEHICLE_AXLE_BRAKE
		'===========================================================

		tb_Vehicle_Axle_Brake = db_Brake.OpenRecordset ("Vehicle_Axle_Brake", RecordsetTypeEnum.dbOpenTable)
	End Sub

	Public Sub TBOpenVehicle_Brake_Diam()

		'===========================================================
		'  Open the table VEHICLE_BRAKE_DIAM
		'===========================================================

		tb_Vehicle_Brake_Diam = db_Brake.OpenRecordset ("Vehicle_Brake_Diam", RecordsetTypeEnum.dbOpenTable)
	End Sub
	Public Sub TBOpenVehicle_Driver()

		'===========================================================
		'  Open the table VEHICLE_DRIVER
		'===========================================================

		tb_Vehicle_Driver = db_Brake.OpenRecordset ("Vehicle_Driver")
	End Sub
	''' <summary>
	''' Adds one trailer brake record built from the frmTabTrailer fields and returns True only when
	''' a record was added.
	''' </summary>
	Public Function fnAddTb_Trailer_Brake (ByRef strISO939 As String) As Boolean

		Dim strAxleTerm As String	' Axle term 
		Dim sngBrakeDiam As Short	' Brake diameter
		Dim sngBrakeCyl As Short	' Brake cyl
		Dim sngLever As Short	' Lever
		Dim bhelp As Boolean

		bhelp = fnCheckInputTabTrailer()

		' When the input check fails, nothing is written and the function returns the Boolean
		' default, False.
		If (bhelp = True) Then

			' This switches the index away from the BrakeDiam index set when the table is opened
			' and does not switch it back, so later Seek calls on tb_Trailer_Brake use PrimaryKey.
			tb_Trailer_Brake.Index = "PrimaryKey"

			strAxleTerm = UCase(Trim(frmTabTrailer.DefInstance.tbProd.Text))	' Axle term 
			' CShort throws on text that is not numeric or falls outside -32768 to 32767. These
			' conversions rely on fnCheckInputTabTrailer having rejected such input.
			sngBrakeDiam = CShort(Trim(frmTabTrailer.DefInstance.tbDiam.Text))	' Brake diameter
			sngBrakeCyl = CShort(Trim(frmTabTrailer.DefInstance.tbCyl.Text))	' Brake cyl
			sngLever = CShort(Trim(frmTabTrailer.DefInstance.tbLever.Text))	' Lever

			' Search Trailer_Brake
			tb_Trailer_Brake.Seek ("=", strAxleTerm, sngBrakeDiam, sngBrakeCyl, sngLever, Trim(strISO939))
			If (tb_Trailer_Brake.NoMatch) Then
				tb_Trailer_Brake.AddNew
				tb_Trailer_Brake.Fields ("axle_term").Value = UCase(Trim(frmTabTrailer.DefInstance.tbProd.Text))
				' The fields are filled from the trimmed textbox text rather than from the
				' converted key variables.
				tb_Trailer_Brake.Fields ("brake_diam").Value = Trim(frmTabTrailer.DefInstance.tbDiam.Text)
				tb_Trailer_Brake.Fields ("brake_cyl").Value = Trim(frmTabTrailer.DefInstance.tbCyl.Text)
				tb_Trailer_Brake.Fields ("lever").Value = Trim(frmTabTrailer.DefInstance.tbLever.Text)
				tb_Trailer_Brake.Fields ("effect_100").Value = Trim(frmTabTrailer.DefInstance.tb100.Text)
				tb_Trailer_Brake.Fields ("effect_200").Value = Trim(frmTabTrailer.DefInstance.tb200.Text)
				tb_Trailer_Brake.Fields ("effect_300").Value = Trim(frmTabTrailer.DefInstance.tb300.Text)
				tb_Trailer_Brake.Fields ("effect_450").Value = Trim(frmTabTrailer.DefInstance.tb450.Text)
				tb_Trailer_Brake.Fields ("iso939").Value = Trim(strISO939)
				tb_Trailer_Brake.Fields ("vtc_owner").Value = 20
				tb_Trailer_Brake.Update
				fnAddTb_Trailer_Brake = True
			Else
				Msg = globarrStrInfoTexts(173)
				MessageBox.Show (Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnAddTb_Trailer_Brake = False
			End If

		End If

	End Function
	''' <summary>
	''' Adds one product from frmVehProduct, stored in lower case, and returns True only when it
	''' was added.
	''' </summary>
	Public Function fnAddTb_Vehicle_Prod (ByRef strISO939 As String) As Boolean

		Dim strProd As String	' Product name

		If (fnCheckInputTabVehProd() = True) Then

			tb_Vehicle_Prod.Index = "PrimaryKey"
			strProd = LCase(Trim(frmVehProduct.DefInstance.tbNewProd.Text))	' Product name

			' Search Vehicle_Prod
			tb_Vehicle_Prod.Seek ("=", strProd, Trim(strISO939))
			If (tb_Vehicle_Prod.NoMatch) Then
				tb_Vehicle_Prod.AddNew
				tb_Vehicle_Prod.Fields ("product_name").Value = strProd
				tb_Vehicle_Prod.Fields ("iso939").Value = Trim(strISO939)
				tb_Vehicle_Prod.Fields ("vtc_owner").Value = 20
				tb_Vehicle_Prod.Update
				fnAddTb_Vehicle_Prod = True
			Else
				Msg = globarrStrInfoTexts(173)
				MessageBox.Show (Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnAddTb_Vehicle_Prod = False
			End If

		End If

	End Function
	''' <summary>
	''' Adds one axle configuration from frmVehAxle to Vehicle_Driver, stored in lower case, and
	''' returns True only when it was added.
	''' </summary>
	Public Function fnAddTb_Vehicle_Axle () As Boolean

		Dim strDriver As String	' Axle configuration

		If (fnCheckInputTabVehAxle() = True) Then

			tb_Vehicle_Driver.Index = "PrimaryKey"
			strDriver = LCase(Trim(frmVehAxle.DefInstance.tbNewAxle.Text))	' Axle configuration

			' Search Vehicle_Driver
			tb_Vehicle_Driver.Seek ("=", strDriver)
			If (tb_Vehicle_Driver.NoMatch) Then
				tb_Vehicle_Driver.AddNew
				tb_Vehicle_Driver.Fields ("veh_driver").Value = strDriver
				tb_Vehicle_Driver.Fields ("axle_tot").Value = CShort(Trim(frmVehAxle.DefInstance.tbNewAxleNo.Text))
				tb_Vehicle_Driver.Fields ("vtc_owner").Value = 20
				tb_Vehicle_Driver.Update
				fnAddTb_Vehicle_Axle = True
			Else
				Msg = globarrStrInfoTexts(173)
				MessageBox.Show (Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnAddTb_Vehicle_Axle = False
			End If

		End If

	End Function
	''' <summary>
	''' Adds one vehicle brake row from frmTabVehicle for the driver and product in its labels and
	''' returns True only when it was added.
	''' </summary>
	Public Function fnAddTb_Vehicle_Axle_Brake (ByRef strISO939 As String) As Boolean

		Dim strDriver As String	' Axle configuration
		Dim strProd As String	' Product name
		Dim strType As String	' Axle type
		Dim nBrakeCyl As Short	' Brake cyl
		Dim nLever As Short	' Lever
		Dim nBrakeDiam As Short	' Brake diameter

		If (fnCheckInputTabVehicle() = True) Then

			tb_Vehicle_Axle_Brake.Index = "PrimaryKey"

			strDriver = LCase(Trim(frmTabVehicle.DefInstance.lblDriver.Text))	' Axle configuration
			strProd = LCase(Trim(frmTabVehicle.DefInstance.lblProd.Text))	' Product name
			strType = LCase(Trim(frmTabVehicle.DefInstance.tbType.Text))	' Axle type
			nBrakeCyl = CShort(Trim(frmTabVehicle.DefInstance.tbCyl.Text))	' Brake cyl
			nLever = CShort(Trim(frmTabVehicle.DefInstance.tbLever.Text))	' Lever
			nBrakeDiam = CShort(Trim(frmTabVehicle.DefInstance.tbDiam.Text))	' Brake diameter

			' Search Vehicle_Axle_Brake, in the key order of fnSeekTB_VehBrake
			tb_Vehicle_Axle_Brake.Seek ("=", strDriver, strProd, strType, nBrakeCyl, nLever, nBrakeDiam, Trim(strISO939))
			If (tb_Vehicle_Axle_Brake.NoMatch) Then
				tb_Vehicle_Axle_Brake.AddNew
				tb_Vehicle_Axle_Brake.Fields ("veh_driver").Value = strDriver
				tb_Vehicle_Axle_Brake.Fields ("product_name").Value = strProd
				tb_Vehicle_Axle_Brake.Fields ("axle_type").Value = strType
				' The axle term is optional. Left empty it stays Null, as the readers expect.
				If (Trim(frmTabVehicle.DefInstance.tbAxle.Text) <> "") Then
					tb_Vehicle_Axle_Brake.Fields ("axle_term").Value = LCase(Trim(frmTabVehicle.DefInstance.tbAxle.Text))
				End If
				tb_Vehicle_Axle_Brake.Fields ("brake_cyl").Value = nBrakeCyl
				tb_Vehicle_Axle_Brake.Fields ("lever").Value = nLever
				tb_Vehicle_Axle_Brake.Fields ("brake_diam").Value = nBrakeDiam
				tb_Vehicle_Axle_Brake.Fields ("iso939").Value = Trim(strISO939)
				tb_Vehicle_Axle_Brake.Fields ("vtc_owner").Value = 20
				tb_Vehicle_Axle_Brake.Update
				fnAddTb_Vehicle_Axle_Brake = True
			Else
				Msg = globarrStrInfoTexts(173)
				MessageBox.Show (Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnAddTb_Vehicle_Axle_Brake = False
			End If

		End If

	End Function
	''' <summary>
	''' Adds one vehicle tyre from frmTabTyre and returns True only when it was added. The factor
	''' is typed as it is listed (1.03) and stored in hundredths (103).
	''' </summary>
	Public Function fnAddTB_Tyre () As Boolean

		Dim strDiam As String	' Tyre dimension
		Dim strRadie As String	' Tyre radius

		If (fnCheckInputTabTyre() = True) Then

			tb_Tyre.Index = "PrimaryKey"
			strDiam = UCase(Trim(frmTabTyre.DefInstance.tbDiam.Text))	' Tyre dimension
			strRadie = Trim(frmTabTyre.DefInstance.tbRadie.Text)	' Tyre radius

			' Search Tyre
			tb_Tyre.Seek ("=", strDiam, strRadie)
			If (tb_Tyre.NoMatch) Then
				tb_Tyre.AddNew
				tb_Tyre.Fields ("tyre_diam").Value = strDiam
				tb_Tyre.Fields ("tyre_radie").Value = strRadie
				tb_Tyre.Fields ("tyre_factor").Value = CShort(CSng(Trim(frmTabTyre.DefInstance.tbFactor.Text)) * 100)
				tb_Tyre.Fields ("vtc_owner").Value = 20
				tb_Tyre.Update
				fnAddTB_Tyre = True
			Else
				Msg = globarrStrInfoTexts(173)
				MessageBox.Show (Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnAddTB_Tyre = False
			End If

		End If

	End Function
	''' <summary>
	''' Adds one trailer tyre from frmTabTyreTra and returns True only when it was added. The
	''' factor is stored in hundredths, and tyre_dim_1, the sort key of the trailer tyre list,
	''' holds the tyre dimension that list shows.
	''' </summary>
	Public Function fnAddTB_TyreTra () As Boolean

		Dim strDiam As String	' Tyre dimension
		Dim strRadie As String	' Tyre radius
		Dim nBrakeDiam As Short	' Brake diameter

		If (fnCheckInputTabTyreTra() = True) Then

			tb_TyreTra.Index = "PrimaryKey"
			strDiam = UCase(Trim(frmTabTyreTra.DefInstance.tbDiam.Text))	' Tyre dimension
			strRadie = Trim(frmTabTyreTra.DefInstance.tbRadie.Text)	' Tyre radius
			nBrakeDiam = CShort(Trim(frmTabTyreTra.DefInstance.tbBrakeDiam.Text))	' Brake diameter

			' Search Trailer_Tyre
			tb_TyreTra.Seek ("=", strDiam, strRadie, nBrakeDiam)
			If (tb_TyreTra.NoMatch) Then
				tb_TyreTra.AddNew
				tb_TyreTra.Fields ("tyre_diam").Value = strDiam
				tb_TyreTra.Fields ("tyre_radie").Value = strRadie
				tb_TyreTra.Fields ("tyre_factor").Value = CShort(CSng(Trim(frmTabTyreTra.DefInstance.tbFactor.Text)) * 100)
				tb_TyreTra.Fields ("brake_diam").Value = nBrakeDiam
				tb_TyreTra.Fields ("tyre_dim_1").Value = strDiam
				tb_TyreTra.Fields ("vtc_owner").Value = 20
				tb_TyreTra.Update
				fnAddTB_TyreTra = True
			Else
				Msg = globarrStrInfoTexts(173)
				MessageBox.Show (Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnAddTB_TyreTra = False
			End If

		End If

	End Function
	''' <summary>
	''' Adds a files row for a saved vehicle or trailer and returns True. When the file name is
	''' already there it adds nothing, shows no message, leaves that row current for
	''' subUpdateDBFile and returns False.
	''' </summary>
	Public Function fnAddTB_Files (ByVal strFileName As String, ByVal strDescrip As String) As Boolean

		tb_Files.Index = "PrimaryKey"

		' Search files
		tb_Files.Seek ("=", Trim(strFileName))
		If (tb_Files.NoMatch) Then
			tb_Files.AddNew
			tb_Files.Fields ("filename").Value = Trim(strFileName)
			tb_Files.Fields ("description").Value = Trim(strDescrip)
			tb_Files.Fields ("vtc_owner").Value = 20
			tb_Files.Update
			fnAddTB_Files = True
		Else
			fnAddTB_Files = False
		End If

	End Function
	Public Sub TBOpenVehicle_Prod()

		'===========================================================
		'  Open the table VEHICLE_PROD
		'===========================================================

		tb_Vehicle_Prod = db_Brake.OpenRecordset ("Vehicle_Prod", RecordsetTypeEnum.dbOpenTable)
	End Sub

End Module
