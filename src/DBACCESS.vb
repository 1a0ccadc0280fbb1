' Validates the text boxes of several data-entry forms, with one Boolean function per form, before
' the caller uses their values. Each function reads the controls through the form's DefInstance,
' so the default instance must hold the user's input when the function is called. Fields are
' checked in a fixed order, and the function stops at the first failure. On failure it builds a
' message from globarrstrInfoTexts indexes into the shared Msg variable, shows it in a message
' box, usually moves focus to the offending box, and returns False. Only a run that passes every
' check reaches the final True assignment.
Option Strict Off
Option Explicit On

Imports DAO
Partial Module DBACCESS
	
	''' <summary>
	''' Trailer form rules: the product must be non-empty and at most 15 trimmed characters, and the
	''' diameter, cylinder, lever and the four boxes tb100, tb200, tb300 and tb450 must each be
	''' non-empty and numeric. Because the function returns at the first failure, the user is sent
	''' to one box at a time in this order.
	''' </summary>
	Function fnCheckInputTabTrailer() As Boolean
		
		Dim ls As String
		
		' The emptiness test compares the untrimmed Text, so a product of only spaces passes here.
		' The trimmed length check below then counts it as 0 characters, so it passes that check
		' too.
		If frmTabTrailer.DefInstance.tbProd.Text = "" Then
			Msg = globarrstrInfoTexts(230)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmTabTrailer.DefInstance.tbProd.Focus()
			fnCheckInputTabTrailer = False
			Exit Function
		End If
		
		' Only trimmed characters count toward the limit, so "  ABC  " counts as 3. A 16-character
		' value fails with text 155, then the limit 15, then text 156.
		If Len(Trim(frmTabTrailer.DefInstance.tbProd.Text)) > 15 Then
			Msg = globarrstrInfoTexts(155) & " " & 15 & " " & globarrstrInfoTexts(156)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmTabTrailer.DefInstance.tbProd.Focus()
			fnCheckInputTabTrailer = False
			Exit Function
		End If
		
		If frmTabTrailer.DefInstance.tbDiam.Text = "" Then
			Msg = globarrstrInfoTexts(158)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmTabTrailer.DefInstance.tbDiam.Focus()
			fnCheckInputTabTrailer = False
			Exit Function
		Else
			ls = frmTabTrailer.DefInstance.tbDiam.Text
			' IsNumeric accepts more than plain digits, for example a leading sign, so "-3"
			' passes. No range is enforced for any numeric field in this function.
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				frmTabTrailer.DefInstance.tbDiam.Focus()
				fnCheckInputTabTrailer = False
				Exit Function
			End If
		End If
		
		If frmTabTrailer.DefInstance.tbCyl.Text = "" Then
			Msg = globarrstrInfoTexts(160)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmTabTrailer.DefInstance.tbCyl.Focus()
			fnCheckInputTabTrailer = False
			Exit Function
		Else
			ls = frmTabTrailer.DefInstance.tbCyl.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				frmTabTrailer.DefInstance.tbCyl.Focus()
				fnCheckInputTabTrailer = False
				Exit Function
			End If
		End If
		
		If frmTabTrailer.DefInstance.tbLever.Text = "" Then
			Msg = globarrstrInfoTexts(161)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmTabTrailer.DefInstance.tbLever.Focus()
			fnCheckInputTabTrailer = False
			Exit Function
		Else
			ls = frmTabTrailer.DefInstance.tbLever.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				frmTabTrailer.DefInstance.tbLever.Focus()
				fnCheckInputTabTrailer = False
				Exit Function
			End If
		End If
		
		' All four of tb100, tb200, tb300 and tb450 use text 162 when empty and text 159 when not
		' numeric. The message therefore does not say which box failed; only the focus move shows
		' it.
		If frmTabTrailer.DefInstance.tb100.Text = "" Then
			Msg = globarrstrInfoTexts(162)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmTabTrailer.DefInstance.tb100.Focus()
			fnCheckInputTabTrailer = False
			Exit Function
		Else
			ls = frmTabTrailer.DefInstance.tb100.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				frmTabTrailer.DefInstance.tb100.Focus()
				fnCheckInputTabTrailer = False
				Exit Function
			End If
		End If
		
		If frmTabTrailer.DefInstance.tb200.Text = "" Then
			Msg = globarrstrInfoTexts(162)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmTabTrailer.DefInstance.tb200.Focus()
			fnCheckInputTabTrailer = False
			Exit Function
		Else
			ls = frmTabTrailer.DefInstance.tb200.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				frmTabTrailer.DefInstance.tb200.Focus()
				fnCheckInputTabTrailer = False
				Exit Function
			End If
		End If
		
		If frmTabTrailer.DefInstance.tb300.Text = "" Then
			Msg = globarrstrInfoTexts(162)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmTabTrailer.DefInstance.tb300.Focus()
			fnCheckInputTabTrailer = False
			Exit Function
		Else
			ls = frmTabTrailer.DefInstance.tb300.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				frmTabTrailer.DefInstance.tb300.Focus()
				fnCheckInputTabTrailer = False
				Exit Function
			End If
		End If
		
		If frmTabTrailer.DefInstance.tb450.Text = "" Then
			Msg = globarrstrInfoTexts(162)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmTabTrailer.DefInstance.tb450.Focus()
			fnCheckInputTabTrailer = False
			Exit Function
		Else
			ls = frmTabTrailer.DefInstance.tb450.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				frmTabTrailer.DefInstance.tb450.Focus()
				fnCheckInputTabTrailer = False
				Exit Function
			End If
		End If
		
		
		' Reached only when every field above has passed.
		fnCheckInputTabTrailer = True
		
	End Function
	
	''' <summary>
	''' Tyre form rules: the diameter must be non-blank, must contain an R, and must be at most 15
	''' trimmed characters. The radius and factor must each be non-empty and numeric.
	''' </summary>
	Function fnCheckInputTabTyre() As Boolean
		
		Dim ls As String
		
		
		' The text is upper-cased before the search, so the R test ignores case. For example,
		' "195/65r15" and "R16" pass, while "16" fails with text 163. Unlike the other emptiness
		' tests, this one trims, so a value of only spaces fails here.
		If Trim(frmTabTyre.DefInstance.tbDiam.Text) = "" Or InStr(1, UCase(frmTabTyre.DefInstance.tbDiam.Text), "R", CompareMethod.Binary) = 0 Then
			Msg = globarrstrInfoTexts(163)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmTabTyre.DefInstance.tbDiam.Focus()
			fnCheckInputTabTyre = False
			Exit Function
		End If
		
		' This runs after the R test, so a value that is too long and has no R is reported with
		' text 163, not with the length message.
		If Len(Trim(frmTabTyre.DefInstance.tbDiam.Text)) > 15 Then
			Msg = globarrstrInfoTexts(155) & " " & 15 & " " & globarrstrInfoTexts(156)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmTabTyre.DefInstance.tbDiam.Focus()
			fnCheckInputTabTyre = False
			Exit Function
		End If
		
		If frmTabTyre.DefInstance.tbRadie.Text = "" Then
			Msg = globarrstrInfoTexts(164)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmTabTyre.DefInstance.tbRadie.Focus()
			fnCheckInputTabTyre = False
			Exit Function
		Else
			ls = frmTabTyre.DefInstance.tbRadie.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				' On this form a non-numeric value is reported as text 159 plus text 207. The
				' trailer and vehicle forms show text 159 alone.
				Msg = globarrstrInfoTexts(159) & " " & globarrstrInfoTexts(207)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				frmTabTyre.DefInstance.tbRadie.Focus()
				fnCheckInputTabTyre = False
				Exit Function
			End If
		End If
		
		
		If frmTabTyre.DefInstance.tbFactor.Text = "" Then
			Msg = globarrstrInfoTexts(165)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmTabTyre.DefInstance.tbFactor.Focus()
			fnCheckInputTabTyre = False
			Exit Function
		Else
			ls = frmTabTyre.DefInstance.tbFactor.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159) & " " & globarrstrInfoTexts(207)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				frmTabTyre.DefInstance.tbFactor.Focus()
				fnCheckInputTabTyre = False
				Exit Function
			End If
		End If
		
		fnCheckInputTabTyre = True
		
	End Function
	
	''' <summary>
	''' Repeats the tyre rules of fnCheckInputTabTyre for frmTabTyreTra, with the same text indexes,
	''' and then also requires a numeric brake diameter. A change to the shared tyre rules has to be
	''' made in both functions for the two forms to behave alike.
	''' </summary>
	Function fnCheckInputTabTyreTra() As Boolean
		
		Dim ls As String
		
		
		If Trim(frmTabTyreTra.DefInstance.tbDiam.Text) = "" Or InStr(1, UCase(frmTabTyreTra.DefInstance.tbDiam.Text), "R", CompareMethod.Binary) = 0 Then
			Msg = globarrstrInfoTexts(163)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmTabTyreTra.DefInstance.tbDiam.Focus()
			fnCheckInputTabTyreTra = False
			Exit Function
		End If
		
		If Len(Trim(frmTabTyreTra.DefInstance.tbDiam.Text)) > 15 Then
			Msg = globarrstrInfoTexts(155) & " " & 15 & " " & globarrstrInfoTexts(156)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmTabTyreTra.DefInstance.tbDiam.Focus()
			fnCheckInputTabTyreTra = False
			Exit Function
		End If
		
		If frmTabTyreTra.DefInstance.tbRadie.Text = "" Then
			Msg = globarrstrInfoTexts(164)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmTabTyreTra.DefInstance.tbRadie.Focus()
			fnCheckInputTabTyreTra = False
			Exit Function
		Else
			ls = frmTabTyreTra.DefInstance.tbRadie.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159) & " " & globarrstrInfoTexts(207)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				frmTabTyreTra.DefInstance.tbRadie.Focus()
				fnCheckInputTabTyreTra = False
				Exit Function
			End If
		End If
		
		If frmTabTyreTra.DefInstance.tbFactor.Text = "" Then
			Msg = globarrstrInfoTexts(165)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmTabTyreTra.DefInstance.tbFactor.Focus()
			fnCheckInputTabTyreTra = False
			Exit Function
		Else
			ls = frmTabTyreTra.DefInstance.tbFactor.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159) & " " & globarrstrInfoTexts(207)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				frmTabTyreTra.DefInstance.tbFactor.Focus()
				fnCheckInputTabTyreTra = False
				Exit Function
			End If
		End If
		
		
		' This is the last check, so it is reached only after every tyre field has passed. An
		' empty brake diameter is reported with text 229.
		If frmTabTyreTra.DefInstance.tbBrakeDiam.Text = "" Then
			Msg = globarrstrInfoTexts(229)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmTabTyreTra.DefInstance.tbBrakeDiam.Focus()
			fnCheckInputTabTyreTra = False
			Exit Function
		Else
			ls = frmTabTyreTra.DefInstance.tbBrakeDiam.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159) & " " & globarrstrInfoTexts(207)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				frmTabTyreTra.DefInstance.tbBrakeDiam.Focus()
				fnCheckInputTabTyreTra = False
				Exit Function
			End If
		End If
		
		fnCheckInputTabTyreTra = True
		
	End Function
	
	''' <summary>
	''' Axle form rules: the new axle and the new axle number are meant to be filled together. The
	''' axle may have at most 3 trimmed characters, and the number must be numeric and below 7.5.
	''' </summary>
	Function fnCheckInputTabVehAxle() As Boolean
		
		Dim ls As String
		
		
		' This check pairs with the one that follows the length check. A blank axle with a number
		' fails here, and a filled axle with a blank number fails there. When both boxes are
		' empty, both pair checks pass.
		If frmVehAxle.DefInstance.tbNewAxle.Text = "" And frmVehAxle.DefInstance.tbNewAxleNo.Text <> "" Then
			Msg = globarrstrInfoTexts(170)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmVehAxle.DefInstance.tbNewAxle.Focus()
			fnCheckInputTabVehAxle = False
			Exit Function
		End If
		
		
		' Trimmed length over 3 fails, so "AB12" is rejected while " AB " counts as 2.
		If Len(Trim(frmVehAxle.DefInstance.tbNewAxle.Text)) > 3 Then
			Msg = globarrstrInfoTexts(155) & " " & 3 & " " & globarrstrInfoTexts(156)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmVehAxle.DefInstance.tbNewAxle.Focus()
			fnCheckInputTabVehAxle = False
			Exit Function
		End If
		
		If frmVehAxle.DefInstance.tbNewAxleNo.Text = "" And frmVehAxle.DefInstance.tbNewAxle.Text <> "" Then
			Msg = globarrstrInfoTexts(171)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmVehAxle.DefInstance.tbNewAxleNo.Focus()
			fnCheckInputTabVehAxle = False
			Exit Function
		End If
		
		' This test runs unconditionally. When both boxes are empty, ls is "" and IsNumeric("") is
		' False, so the function shows text 159 and returns False. The number is therefore always
		' required, even though the pair checks above allow two blanks.
		ls = frmVehAxle.DefInstance.tbNewAxleNo.Text
		If IsNumeric(ls) = True Then
			' Values below 7.5 pass, so "7.4" passes while "7.5" fails. Negative numbers pass. A
			' value beyond the Integer range is compared as a Double and does not throw.
			If CDbl(ls) < 7.5 Then
				'ok
			Else
				' The message is text 157 followed by the number 8. Unlike the other failure
				' branches, this one does not move focus, so focus stays wherever it was.
				Msg = globarrstrInfoTexts(157) & " " & 8
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
				fnCheckInputTabVehAxle = False
				Exit Function
			End If
		Else
			Msg = globarrstrInfoTexts(159)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmVehAxle.DefInstance.tbNewAxleNo.Focus()
			fnCheckInputTabVehAxle = False
			Exit Function
		End If
		
		
		
		fnCheckInputTabVehAxle = True
		
	End Function
	
	''' <summary>
	''' Vehicle form rules: the type must be non-empty and at most 10 trimmed characters, and the
	''' axle text at most 30. The cylinder, lever and diameter must be non-empty and numeric,
	''' checked in that order.
	''' </summary>
	Function fnCheckInputTabVehicle() As Boolean
		
		Dim ls As String
		
		If frmTabVehicle.DefInstance.tbType.Text = "" Then
			Msg = globarrstrInfoTexts(168)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmTabVehicle.DefInstance.tbType.Focus()
			fnCheckInputTabVehicle = False
			Exit Function
		End If
		
		If Len(Trim(frmTabVehicle.DefInstance.tbType.Text)) > 10 Then
			Msg = globarrstrInfoTexts(155) & " " & 10 & " " & globarrstrInfoTexts(156)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmTabVehicle.DefInstance.tbType.Focus()
			fnCheckInputTabVehicle = False
			Exit Function
		End If
		
		' The axle box has no emptiness test, so a blank axle passes, and only its trimmed length
		' is limited.
		If Len(Trim(frmTabVehicle.DefInstance.tbAxle.Text)) > 30 Then
			Msg = globarrstrInfoTexts(155) & " " & 30 & " " & globarrstrInfoTexts(156)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmTabVehicle.DefInstance.tbAxle.Focus()
			fnCheckInputTabVehicle = False
			Exit Function
		End If
		
		' The cylinder, lever and diameter checks reuse the trailer form's texts 160, 161 and 158,
		' but the order here is cylinder, lever, diameter, while the trailer form checks diameter
		' first.
		If frmTabVehicle.DefInstance.tbCyl.Text = "" Then
			Msg = globarrstrInfoTexts(160)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmTabVehicle.DefInstance.tbCyl.Focus()
			fnCheckInputTabVehicle = False
			Exit Function
		Else
			ls = frmTabVehicle.DefInstance.tbCyl.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				frmTabVehicle.DefInstance.tbCyl.Focus()
				fnCheckInputTabVehicle = False
				Exit Function
			End If
		End If
		
		If frmTabVehicle.DefInstance.tbLever.Text = "" Then
			Msg = globarrstrInfoTexts(161)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmTabVehicle.DefInstance.tbLever.Focus()
			fnCheckInputTabVehicle = False
			Exit Function
		Else
			ls = frmTabVehicle.DefInstance.tbLever.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				frmTabVehicle.DefInstance.tbLever.Focus()
				fnCheckInputTabVehicle = False
				Exit Function
			End If
		End If
		
		If frmTabVehicle.DefInstance.tbDiam.Text = "" Then
			Msg = globarrstrInfoTexts(158)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmTabVehicle.DefInstance.tbDiam.Focus()
			fnCheckInputTabVehicle = False
			Exit Function
		Else
			ls = frmTabVehicle.DefInstance.tbDiam.Text
			If IsNumeric(ls) = True Then
				'ok
			Else
				Msg = globarrstrInfoTexts(159)
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				frmTabVehicle.DefInstance.tbDiam.Focus()
				fnCheckInputTabVehicle = False
				Exit Function
			End If
		End If
		
		fnCheckInputTabVehicle = True
		
	End Function
	
	''' <summary>
	''' Product form rules: the new product must be non-empty and at most 10 trimmed characters. No
	''' numeric check is made. The empty case reuses text 171, the same text the axle form shows for
	''' a missing axle number.
	''' </summary>
	Function fnCheckInputTabVehProd() As Boolean
		
		If frmVehProduct.DefInstance.tbNewProd.Text = "" Then
			Msg = globarrstrInfoTexts(171)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			frmVehProduct.DefInstance.tbNewProd.Focus()
			fnCheckInputTabVehProd = False
			Exit Function
		End If
		
		' As elsewhere, the emptiness test above uses untrimmed text, so a value of only spaces
		' passes both checks as a trimmed length of 0.
		If Len(Trim(frmVehProduct.DefInstance.tbNewProd.Text)) > 10 Then
			Msg = globarrstrInfoTexts(155) & " " & 10 & " " & globarrstrInfoTexts(156)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			frmVehProduct.DefInstance.tbNewProd.Focus()
			fnCheckInputTabVehProd = False
			Exit Function
		End If
		
		' Reached only when both product checks have passed.
		fnCheckInputTabVehProd = True
		
	End Function
	
End Module
