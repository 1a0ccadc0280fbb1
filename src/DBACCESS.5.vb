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
			tb_Trailer_Brake.Seek ("=", strAxleTerm, sngBrakeDiam, sngBrakeCyl, sngLever, Trim(globstrISO939))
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
	Public Sub TBOpenVehicle_Prod()

		'===========================================================
		'  Open the table VEHICLE_PROD
		'===========================================================

		tb_Vehicle_Prod = db_Brake.OpenRecordset ("Vehicle_Prod", RecordsetTypeEnum.dbOpenTable)
	End Sub

End Module
