' Drives the change, fetch and return dialogs that sit between the evaluation form and the vehicle
' and trailer brake forms. Fetching starts in subFetchClick, which loads the file list and shows
' frmFetchTruck; a timer keeps its two lists aligned through subTimerEvent_Fetch.
' subTruckFetch_Click then calls subReadFile, which chooses subReadVehicle or subReadTrailer by
' file extension and fills global header values, per-axle arrays and record counts.
' subChangeClick, subChange_Trailer and subChange_Vehicle use those counts to enable buttons and
' list axle numbers, and the subChang_* procedures open the axle or weight dialogs. All captions
' and messages come from globarrstrInfoTexts by fixed index, and the globals nDirection and nEvent
' decide which form is shown next.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Module CHANGE

	'********************************************************************************************
	' Filename.....: CHANGE.BAS  Version date: 20-Sep-98.   Version 2.7-0
	'
	' Last change..: 1998-09-20
	'********************************************************************************************
	'
	'********************************************************************************************
	'
	Public Sub subChange_Trailer()
		
		'   REMARKS  : Procedure called from - Module(s) : Change
		'
		'   VERSION  : 1996-08-14
		'
		'   CALLS    : Function(s): Module(s):
		'              Procedure(s): - Module(s): - Fill_Text_changTra, others
		'              Forms : ChangTrail
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		'declare variables
		Dim nAxle As Short 'loop counter
		' Str puts a leading space before non-negative numbers, so the list items read " 1", " 2"
		' and so on; subChang_Axle_Tra later turns them back into numbers with Val.
		Dim strAxle As String 'Value of nNum (converted to string)
		'--------------------------------------------------------------------------------------------
		'-- set mousepointer in all forms of the application
		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

		'--------------------------------------------------------------------------------------------
		'-- fill texts in calling form
		subFill_Text_ChangTra()
		'--------------------------------------------------------------------------------------------
		'-- load listbox in fetch form with Regno and Descriptions
		If nHighestNum_Tra > 0 Then
			' The guard tests nHighestNum_Tra, the number of trailer records read by
			' subReadTrailer, but the list is built from the header axle count globnAxnoTra. For
			' example, an axle count of 3 adds " 1", " 2" and " 3"; an axle count of 0 adds
			' nothing. subFill_Text_ChangTra clears lstAxle, so it must run before this loop or
			' the items would be wiped.
			For nAxle = 1 To globnAxnoTra
				' Converts the loop counter to the text shown in the list, for example 2 becomes "
				' 2".
				strAxle = Str(nAxle)
				frmChangTrail.DefInstance.lstAxle.Items.Add(strAxle)
			Next 
			'-- Set mousepointer
			Cursor.Current = System.Windows.Forms.Cursors.Default
			' Direction 3 hides the change and evaluation forms and brings the trailer brake power
			' form to the front, so it is visible behind the axle dialog. Any other direction
			' leaves the other forms as they are.
			If nDirection = 3 Then
				frmChange.DefInstance.Hide()
				frmEvaluate.DefInstance.Hide()
				frmBraPowTra.DefInstance.Show()
				frmBraPowTra.DefInstance.Activate()
				frmBraPowTra.DefInstance.BringToFront()
			ElseIf nDirection = 7 Then 
			End If
			frmChangTrail.DefInstance.lstAxle.Focus()
			' Focus is set on the axle list before the form is handed to UTIL.subShowDialog, so
			' the first key press goes to the list.
			UTIL.subShowDialog(frmChangTrail.DefInstance)
		Else
			' With no trailer records loaded, the form is not opened; the user gets info text 192
			' and the wait cursor is cleared.
			Msg = globarrstrInfoTexts(192)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Cursor.Current = System.Windows.Forms.Cursors.Default
		End If

	End Sub
	'----------------------------------------------------------------------------



	'********************************************************************************************
	'
	Public Sub subChange_Vehicle()
		
		'   REMARKS  : Procedure called from - Module(s) : Change
		'
		'   VERSION  : 1996-08-14
		'
		'   CALLS    : Function(s): Module(s):
		'              Procedure(s): - Module(s): - Fill_Text_ChangTra, others
		'              Forms : ChangTrail
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		'declare variables
		Dim nAxle As Short 'loop counter
		' Mirrors subChange_Trailer for the driver (vehicle) axles. The guard uses nHighestNumber
		' from subReadVehicle, and the list length uses globnDriver_AxleNo.
		Dim strAxle As String 'Value of nNum (converted to string)
		'--------------------------------------------------------------------------------------------
		'-- set mousepointer in all forms of the application
		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

		'--------------------------------------------------------------------------------------------
		'-- fill texts in calling form
		subFill_Text_ChangVeh()
		'--------------------------------------------------------------------------------------------
		'-- load listbox in fetch form with Regno and Descriptions
		If nHighestNumber > 0 Then
			' One item per driver axle: a count of 2 adds " 1" and " 2". This relies on
			' subFill_Text_ChangVeh having already cleared the list.
			For nAxle = 1 To globnDriver_AxleNo
				strAxle = Str(nAxle)
				frmChangVehicle.DefInstance.lstAxle.Items.Add(strAxle)
			Next 
			'-- Set mousepointer
			Cursor.Current = System.Windows.Forms.Cursors.Default
			' Direction 3 swaps the evaluation view for the vehicle brake power form before the
			' axle dialog opens.
			If nDirection = 3 Then
				frmChange.DefInstance.Hide()
				frmEvaluate.DefInstance.Hide()
				frmBrakePow.DefInstance.Show()
				frmBrakePow.DefInstance.Activate()
				frmBrakePow.DefInstance.BringToFront()
				' DoEvents lets the pending show and paint messages of frmBrakePow run before the
				' dialog takes over.
				System.Windows.Forms.Application.DoEvents()
			ElseIf nDirection = 6 Then 
			End If
			frmChangVehicle.DefInstance.lstAxle.Focus()
			UTIL.subShowDialog(frmChangVehicle.DefInstance)
			' Processes messages that queued while the dialog was open, before control returns to
			' the caller.
			System.Windows.Forms.Application.DoEvents()
		Else
			' The vehicle branch uses the same message (info text 192) as the trailer branch when
			' no records were read.
			Msg = globarrstrInfoTexts(192)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Cursor.Current = System.Windows.Forms.Cursors.Default
		End If

	End Sub
	'**************************************************************************************************
	'
	Public Sub subChangeClick()
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		'-- start with commandputtons disabled (in forms on the way back from evaluate)
		frmChange.DefInstance.cmdTrailer.Enabled = True
		' Both buttons are first re-enabled, because a button disabled by an earlier visit would
		' otherwise stay disabled after new data is fetched.
		frmChange.DefInstance.cmdVehicle.Enabled = True
		'-- disable commandputtons if there are no brake elements entered
		If globnAxnoTra = 0 Then
			' Trailer changes are blocked when the loaded trailer has no axles; for example, 0
			' trailer axles and 2 driver axles leave only the Vehicle button active.
			frmChange.DefInstance.cmdTrailer.Enabled = False
		End If
		If globnDriver_AxleNo = 0 Then
			' Vehicle changes are blocked in the same way when the driver axle count is 0.
			frmChange.DefInstance.cmdVehicle.Enabled = False
		End If
		'--------------------------------------------------------------------------------------------
		'-- fill texts in calling form
		subFill_Text_Change()
		'-- set mousepointer
		Cursor.Current = System.Windows.Forms.Cursors.Default
		' Captions are set and the cursor reset before the form is shown, so the dialog opens
		' fully labelled.
		UTIL.subShowDialog(frmChange.DefInstance)
	
	End Sub
	'********************************************************************************************
	'
	Public Sub subExit_Click_Change()
		'--------------------------------------------------------------------------------------------
		frmChange.DefInstance.Hide()
		' Msg_Eval is rebuilt only when the evaluation message label is empty or one character
		' long after trimming; otherwise the existing evaluation text is kept.
		If Len(Trim(frmEvaluate.DefInstance.lblMessage1.Text)) <= 1 Then
			' The chosen adjusting pressure picks one of info texts 42 to 45. For example, "300"
			' gives text 255, " (", text 63, a space, text 44 and ")." joined together. Any other
			' selection leaves Msg_Eval unchanged.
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
		' The evaluation form is shown again only after the change form has been hidden.
		frmEvaluate.DefInstance.Show()
		Cursor.Current = System.Windows.Forms.Cursors.Default
	
	End Sub
	'********************************************************************************************
	'
	Public Sub subExit_Click_ChangTra()
		
		'   REMARKS  : Procedure called from - Module(s) : CHANGE
		'
		'   VERSION  : 1996-08-14
		'
		'   CALLS    : Function(s): Module(s):
		'              Procedure(s): - Module(s): - subInitate_Brake_Power
		'              Forms : ChangTrail
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		If nEvent = 1 Then
			' nEvent 1 means the trailer dialog was reached from the change form, so the user
			' returns there. Value 2 and every other value return to the trailer brake power form.
			Cursor.Current = System.Windows.Forms.Cursors.Default
			frmChange.DefInstance.Show()
		ElseIf nEvent = 2 Then 
			Cursor.Current = System.Windows.Forms.Cursors.Default
			frmBraPowTra.DefInstance.Show()
		Else
			Cursor.Current = System.Windows.Forms.Cursors.Default
			frmBraPowTra.DefInstance.Show()
		End If
		' The trailer change form is hidden after the next form is shown, so one form is always
		' visible.
		frmChangTrail.DefInstance.Hide()
	
	End Sub
	'********************************************************************************************
	'
	Public Sub subExit_Click_ChangVeh()
		
		'   REMARKS  : Procedure called from - Module(s) : Change
		'
		'   VERSION  : 1996-08-14
		'
		'   CALLS    : Function(s): Module(s):
		'              Procedure(s): - Module(s): - subInitate_Brake_Power
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		If nEvent = 1 Then
			' nEvent 1 returns to the change form and 3 to the trailer brake power form; all other
			' values return to the vehicle brake power form.
			Cursor.Current = System.Windows.Forms.Cursors.Default
			frmChange.DefInstance.Show()
		ElseIf nEvent = 3 Then 
			Cursor.Current = System.Windows.Forms.Cursors.Default
			frmBraPowTra.DefInstance.Show()
		Else
			Cursor.Current = System.Windows.Forms.Cursors.Default
			frmBrakePow.DefInstance.Show()
		End If
		' Hidden last, after the return form has been shown.
		frmChangVehicle.DefInstance.Hide()
	End Sub
	'********************************************************************************************
	'
	Public Sub subExit_Click_TruckFetch()
		
		'   REMARKS  : Procedure called from - Module(s) : CHANGE
		'
		'   VERSION  : 1996-08-14
		'
		'   CALLS    : Function(s): Module(s):
		'              Procedure(s): - Module(s): - subInitiateBrakePowTra
		'              Forms : FetchTruck
		'********************************************************************************************
		'   05-09-97
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------

		Cursor.Current = System.Windows.Forms.Cursors.Default

		'Sets label frmEvaluate.lblMessage1
		If Len(Trim(frmEvaluate.DefInstance.lblMessage1.Text)) <= 1 Then
			' Same rule as subExit_Click_Change: an empty or one-character lblMessage1 lets the
			' selected pressure ("100", "200", "300" or "450") pick info text 42, 43, 44 or 45 for
			' Msg_Eval.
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
		' The evaluation form is shown and its Change button focused before the fetch form goes
		' away.
		frmEvaluate.DefInstance.Show()
		frmEvaluate.DefInstance.cmdChange.Focus()
		' The sync timer is stopped before hiding, so subTimerEvent_Fetch stops touching the fetch
		' form's lists while it is hidden.
		frmFetchTruck.DefInstance.Timer1.Enabled = False
		frmFetchTruck.DefInstance.Hide()

	End Sub
	'********************************************************************************************
	'
	Public Sub subFetchClick()
		'********************************************************************************************
		'
		'   REMARKS  : When Fetch-button is selected
		'
		'   ARGUMENTS: Input:  (To procedure or function)
		'            : Return: (To calling procedure/function etc)
		'
		'   VERSION  : 1996-08-14
		'
		'   CALLS    : Function(s): Module(s): - DBACCESS, MDBACCESS
		'              Procedure(s): - Module(s): - Fill_Text_Fetch, InitiateFetchTruck
		'              Forms : FetchTruck
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		'-- set mousepointer in all forms of the application
		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		'--------------------------------------------------------------------------------------------
		' declare variables
		Dim nAxle As Short
		'--------------------------------------------------------------------------------------------
		'-- fill texts in calling form
		subFill_Text_Fetch()
		'--------------------------------------------------------------------------------------------
		'***** Database connection *****
		If Not fnOpenDatabase("Brake", 0, 0, 0) Then
			' If the "Brake" database cannot be opened, End stops the whole application at once;
			' no message is shown here.
			Cursor.Current = System.Windows.Forms.Cursors.Default
			End
		End If

		'--------------------------------------------------------------------------------------------
		'-- open file
		TBOpen_Files()
		'--------------------------------------------------------------------------------------------
		'-- config numbers
		nFORM = 5
		'--------------------------------------------------------------------------------------------
		'--------------------------------------------------------------------------------------------
		'-- load listbox in fetch form with Regno and Descriptions
		frmFetchTruck.DefInstance.lstDescrip.Items.Clear()
		' Both lists are emptied so that entries from an earlier fetch do not remain;
		' fnGetTB_Files is called with form number 5 for this screen.
		frmFetchTruck.DefInstance.lstRegNo.Items.Clear()
		' On success the files table and the database are closed before the dialog opens, so the
		' connection is not held while the user chooses a file.
		If fnGetTB_Files(nFORM) Then
			TBClose_Files()
			DBClose()
			'-- Initiate
			subInitiateFetchTruck()
			'-- Set mousepointer
			Cursor.Current = System.Windows.Forms.Cursors.Default
			' subInitiateFetchTruck has already started the sync timer, so the lists stay aligned
			' from the moment the dialog appears.
			UTIL.subShowDialog(frmFetchTruck.DefInstance)
		Else
			' On failure the user sees info text 175 followed by a fixed English suffix, and no
			' dialog is opened.
			Msg = globarrstrInfoTexts(175) & "  Files table "
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Cursor.Current = System.Windows.Forms.Cursors.Default
		End If
		'--------------------------------------------------------------------------------------------


	End Sub

	Public Sub subFill_Text_Change()
		'********************************************************************************************
		'-- set texts in language according to chosen language
		frmChange.DefInstance.lblHeader.Text = globarrstrInfoTexts(94)
		' Captions come from the language table by fixed index; indices 2 and 3 are also used in
		' the weight dialog labels, so changing those texts affects both places.
		frmChange.DefInstance.cmdVehicle.Text = globarrstrInfoTexts(2)
		frmChange.DefInstance.cmdTrailer.Text = globarrstrInfoTexts(3)
		frmChange.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)


	End Sub
	'********************************************************************************************

	Public Sub subFill_Text_ChangTra()
		'********************************************************************************************
		'-- set texts in language according to chosen language
		frmChangTrail.DefInstance.lblHeader.Text = globarrstrInfoTexts(95) '  = "Change trailer"
		' The trailer and vehicle change forms share every index except the header (95 here, 101
		' for vehicles).
		frmChangTrail.DefInstance.lblMessage1.Text = globarrstrInfoTexts(96) ' = "What data do you wish to change?"
		frmChangTrail.DefInstance.lblMessage2.Text = globarrstrInfoTexts(235) '  = Select axle
		frmChangTrail.DefInstance.fraAxle.Text = globarrstrInfoTexts(27) '  = "Axle"
		frmChangTrail.DefInstance.lblInfo.Text = globarrstrInfoTexts(16) ' = "Information"
		frmChangTrail.DefInstance.cmdWeight.Text = globarrstrInfoTexts(98) ' = "Weight"
		frmChangTrail.DefInstance.cmdAxle.Text = globarrstrInfoTexts(97) '  = "Axle"
		frmChangTrail.DefInstance.cmdExit.Text = globarrstrInfoTexts(6) '  = "E&xit

		' Clearing the axle list here is why callers must fill the texts before they add axle
		' numbers.
		frmChangTrail.DefInstance.lstAxle.Items.Clear()


	End Sub
	'-----------------------------------------------------------------------------------------------
	'
	Public Sub subFill_Text_ChangVeh()
		'********************************************************************************************
		'-- set texts in language according to chosen language
		frmChangVehicle.DefInstance.lblHeader.Text = globarrstrInfoTexts(101) '  = "Change driver_axles"
		' Only the header index differs from the trailer version; the other captions and the list
		' clearing match it.
		frmChangVehicle.DefInstance.lblMessage1.Text = globarrstrInfoTexts(96) ' = "What data do you wish to change?"
		frmChangVehicle.DefInstance.lblMessage2.Text = globarrstrInfoTexts(235) '  = Select axle
		frmChangVehicle.DefInstance.fraAxle.Text = globarrstrInfoTexts(27) '  = "Axle"
		frmChangVehicle.DefInstance.lblInfo.Text = globarrstrInfoTexts(16) ' = "Information"
		frmChangVehicle.DefInstance.cmdWeight.Text = globarrstrInfoTexts(98) ' = "Weight"
		frmChangVehicle.DefInstance.cmdAxle.Text = globarrstrInfoTexts(97) '  = "Axle"
		frmChangVehicle.DefInstance.cmdExit.Text = globarrstrInfoTexts(6) '  = "E&xit

		' Same rule as the trailer form: this clears lstAxle, so subChange_Vehicle adds axle items
		' only after calling this.
		frmChangVehicle.DefInstance.lstAxle.Items.Clear()


	End Sub
	'----------------------------------------------------------------------------------------------
	'
	Public Sub subFill_Text_Fetch()
		'********************************************************************************************
		'-- set texts in language according to chosen language
		frmFetchTruck.DefInstance.lblHeader.Text = globarrstrInfoTexts(111)
		' Fills the fetch dialog captions; index 17 is the same continue caption used on both
		' weight forms.
		frmFetchTruck.DefInstance.fraMessage1.Text = globarrstrInfoTexts(112)
		frmFetchTruck.DefInstance.lblRegNo.Text = globarrstrInfoTexts(105)
		frmFetchTruck.DefInstance.lblDescrip.Text = globarrstrInfoTexts(108)
		frmFetchTruck.DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
		frmFetchTruck.DefInstance.cmdContinue.Text = globarrstrInfoTexts(17)
		frmFetchTruck.DefInstance.cmdExit.Text = globarrstrInfoTexts(6)


	End Sub
	'********************************************************************************************
	'
	Public Sub subFill_text_frmWeight()
		
		'   REMARKS  : Procedure called from - Module(s) : CHANGE
		'
		'   VERSION  : 1996-08-14
		'
		'   CALLS    : Function(s): Module(s):
		'              Procedure(s): - Module(s): - Fill_Text_BraPow
		'              Forms : frmWeight
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		frmWeight.DefInstance.tbWeight.Text = ""
		' The weight box is emptied first, so a value from an earlier entry never carries over
		' into the dialog.
		frmWeight.DefInstance.fraMessage1.Text = globarrstrInfoTexts(35) ' " Type weight "
		frmWeight.DefInstance.cmdContinue.Text = globarrstrInfoTexts(17) '  = "&Go on"
		frmWeight.DefInstance.lblton.Text = globarrstrInfoTexts(40) ' = "ton"
		' The label joins the vehicle axle text (index 2) and the weight text (index 98) with " -
		' ".
		frmWeight.DefInstance.lblWeight.Text = globarrstrInfoTexts(2) & " - " & globarrstrInfoTexts(98) '  = "Vehicle axle" " Weight"

	End Sub
	'********************************************************************************************
	'
	Public Sub subFill_text_frmWeightTra()
		
		'   REMARKS  : Procedure called from - Module(s) : CHANGE
		'
		'   VERSION  : 1996-08-14
		'
		'   CALLS    : Function(s): Module(s):
		'              Procedure(s): - Module(s): - Fill_Text_BraPowTra
		'              Forms : frmWeightTra
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		frmWeightTra.DefInstance.tbWeight.Text = ""
		' The trailer weight dialog uses the same captions as the vehicle one, except the label.
		frmWeightTra.DefInstance.fraMessage1.Text = globarrstrInfoTexts(35) ' " Type weight "
		frmWeightTra.DefInstance.cmdContinue.Text = globarrstrInfoTexts(17) '  = "&Go on"
		frmWeightTra.DefInstance.lblton.Text = globarrstrInfoTexts(40) ' = "ton"
		' Uses trailer axle text 3 in place of vehicle text 2 to build the label.
		frmWeightTra.DefInstance.lblWeight.Text = globarrstrInfoTexts(3) & " - " & globarrstrInfoTexts(98) '  = "Trailer axle" " Weight"


	End Sub
	'********************************************************************************************
	'
	Public Sub subFillArrayRet()

		'********************************************************************************************
		'   REMARKS  : Procedure called from - Module(s) : CHANGE
		'
		'   VERSION  : 1996-08-14
		'
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		'-- Clear arrays
		ReDim Preserve arrgRet_5(5)
		' Each ReDim Preserve keeps existing values and sizes the array to indices 0 to 5. Filling
		' starts at index 1, so index 0 is never written here.
		ReDim Preserve arrgRet_10(5)
		ReDim Preserve arrgRet_20(5)
		ReDim Preserve arrgRet_30(5)
		ReDim Preserve arrgRet_40(5)
		ReDim Preserve arrgRet_50(5)
		ReDim Preserve arrgRet_60(5)
		' Each counter points at the next free slot; it starts at 1 and is one past the last
		' stored value after the loops.
		nHighestNum_Ret_5 = 1
		nHighestNum_Ret_10 = 1
		nHighestNum_Ret_20 = 1
		nHighestNum_Ret_30 = 1
		nHighestNum_Ret_40 = 1
		nHighestNum_Ret_50 = 1
		nHighestNum_Ret_60 = 1
		'--------------------------------------------------------------------------------------------
		'-- read values from listboxes and put into arrays
		'--------------------------------------------------------------------------------------------
		Dim n As Short

		' Copies every item of a result list into its array in list order. For example, three
		' items in lst5 go to arrgRet_5(1) to (3) and leave nHighestNum_Ret_5 at 4; an empty list
		' leaves the counter at 1.
		For n = 0 To frmEvaluate.DefInstance.lst5.Items.Count - 1
			' CSng reads the item with the current culture's decimal separator, as Format wrote it.
			arrgRet_5(nHighestNum_Ret_5) = CSng(frmEvaluate.DefInstance.lst5.Items.Item(n).ToString)
			nHighestNum_Ret_5 = nHighestNum_Ret_5 + 1
		Next 
		' The same copy for the 10 list; the five loops that follow repeat it for 20, 30, 40, 50
		' and 60.
		For n = 0 To frmEvaluate.DefInstance.lst10.Items.Count - 1
			arrgRet_10(nHighestNum_Ret_10) = CSng(frmEvaluate.DefInstance.lst10.Items.Item(n).ToString)
			nHighestNum_Ret_10 = nHighestNum_Ret_10 + 1
		Next 
		For n = 0 To frmEvaluate.DefInstance.lst20.Items.Count - 1
			arrgRet_20(nHighestNum_Ret_20) = CSng(frmEvaluate.DefInstance.lst20.Items.Item(n).ToString)
			nHighestNum_Ret_20 = nHighestNum_Ret_20 + 1
		Next 
		For n = 0 To frmEvaluate.DefInstance.lst30.Items.Count - 1
			arrgRet_30(nHighestNum_Ret_30) = CSng(frmEvaluate.DefInstance.lst30.Items.Item(n).ToString)
			nHighestNum_Ret_30 = nHighestNum_Ret_30 + 1
		Next 
		For n = 0 To frmEvaluate.DefInstance.lst40.Items.Count - 1
			arrgRet_40(nHighestNum_Ret_40) = CSng(frmEvaluate.DefInstance.lst40.Items.Item(n).ToString)
			nHighestNum_Ret_40 = nHighestNum_Ret_40 + 1
		Next 
		For n = 0 To frmEvaluate.DefInstance.lst50.Items.Count - 1
			arrgRet_50(nHighestNum_Ret_50) = CSng(frmEvaluate.DefInstance.lst50.Items.Item(n).ToString)
			nHighestNum_Ret_50 = nHighestNum_Ret_50 + 1
		Next 
		For n = 0 To frmEvaluate.DefInstance.lst60.Items.Count - 1
			arrgRet_60(nHighestNum_Ret_60) = CSng(frmEvaluate.DefInstance.lst60.Items.Item(n).ToString)
			nHighestNum_Ret_60 = nHighestNum_Ret_60 + 1
		Next 


	End Sub
	'********************************************************************************************
	'
	Public Sub subInitiateFetchTruck()
		'********************************************************************************************
		'
		'   REMARKS  : Initiation
		'
		'   ARGUMENTS: Input; Output
		'
		'   VERSION  : 1996-08-14
		'
		'   CALLS    : Function(s): Module(s):
		'              Procedure (s): - Module(s): -
		'              Form: FetchTruck
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		frmFetchTruck.DefInstance.Timer1.Interval = 50
		'--------------------------------------------------------------------------------------------
		frmFetchTruck.DefInstance.Timer1.Enabled = True
		' A selection that already exists is moved to the first entry; when nothing is selected
		' (index -1), the list is left with no selection.
		If frmFetchTruck.DefInstance.lstRegNo.SelectedIndex >= 0 Then
			frmFetchTruck.DefInstance.lstRegNo.SetSelected(0, True)
		End If

	End Sub
	'********************************************************************************************
	'
	Public Sub subChang_Axle_Veh()
		'********************************************************************************************
		'   Changed: 27-05-98

		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		nFunction = 1
		'--------------------------------------------------------------------------------------------
		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		' Without a chosen axle the user gets info text 234 and stays on the change form;
		' nFunction has already been set to 1 either way.
		If frmChangVehicle.DefInstance.lstAxle.SelectedIndex < 0 Then
			Cursor.Current = System.Windows.Forms.Cursors.Default
			Msg = globarrstrInfoTexts(234)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
		Else
			Dim n As Short
			Dim rad As Short
			' The three VEHICLE calls prepare frmBrakeAxle, and they run before lblNo is given the
			' axle number.
			Call VEHICLE.subFillScreenBrakeAxle() ' clear text boxes and list boxes
			Call VEHICLE.subFillBrakeAxlefrm() ' change the text on all the labels
			Call VEHICLE.subInitiateBrakeAxle() ' put value in text combination
			n = frmChangVehicle.DefInstance.lstAxle.SelectedIndex
			' Val skips the leading space that Str added, so the item " 2" gives 2. The value is
			' kept in nIndAxle for the brake axle form.
			rad = VB.Val(frmChangVehicle.DefInstance.lstAxle.Items.Item(n).ToString)
			nIndAxle = rad
			' With Option Strict Off, the Short is converted to text implicitly when it is
			' assigned to the label.
			frmBrakeAxle.DefInstance.lblNo.Text = rad
			Cursor.Current = System.Windows.Forms.Cursors.Default
			If nDirection = 3 Then
			ElseIf nDirection = 6 Then 
			End If
			' The change form is hidden and pending messages are processed before the brake axle
			' dialog opens, so the dialog does not appear on top of a form that is half redrawn.
			frmChangVehicle.DefInstance.Hide()
			System.Windows.Forms.Application.DoEvents()
			UTIL.subShowDialog(frmBrakeAxle.DefInstance)
		End If
		' Runs on both paths, after the dialog returns or after the warning message.
		System.Windows.Forms.Application.DoEvents()

	End Sub
	'********************************************************************************************
	'
	Public Sub subChang_Weight_Tra()
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		If nDirection = 3 Then
			'--------------------------------------------------------------------------------------------
			TRAILER.subClearlst_BraPowTra()
			' In direction 3 the trailer brake power form is cleared, set up, filled and shown
			' behind the weight dialog, and globChoiceMade is set to -1.
			TRAILER.subInitBrakePowTra()
			TRAILER.subFillScreenBraPowTra()
			frmBraPowTra.DefInstance.Show()
			frmEvaluate.DefInstance.Hide()
			globChoiceMade = -1
		End If
		'--------------------------------------------------------------------------------------------
		'-- fill texts in calling form
		subFill_text_frmWeightTra()
		'-- set mousepointer
		Cursor.Current = System.Windows.Forms.Cursors.Default
		' The weight dialog opens with freshly set captions and an empty weight box.
		UTIL.subShowDialog(frmWeightTra.DefInstance)
		' The trailer change form is hidden only after the weight dialog returns.
		frmChangTrail.DefInstance.Hide()
	End Sub
	'********************************************************************************************
	'
	Public Sub subChang_Weight_Veh()
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		If nDirection = 3 Then
			'--------------------------------------------------------------------------------------------
			VEHICLE.subClearlst_BraPowVeh()
			' Vehicle counterpart of subChang_Weight_Tra: in direction 3 the vehicle brake power
			' form is rebuilt and shown, and the evaluation form is hidden.
			VEHICLE.subInitiateBrake_Power()
			VEHICLE.subFillScreenBrakePow()
			frmEvaluate.DefInstance.Hide()
			frmBrakePow.DefInstance.Show()
			' Lets the newly shown brake power form paint before the weight dialog opens.
			System.Windows.Forms.Application.DoEvents()
			globChoiceMade = -1
		End If
		'--------------------------------------------------------------------------------------------
		'-- fill texts in calling form
		subFill_text_frmWeight()
		'-- set mousepointer
		Cursor.Current = System.Windows.Forms.Cursors.Default
		' The vehicle change form stays behind the weight dialog and is hidden only after the
		' dialog returns.
		UTIL.subShowDialog(frmWeight.DefInstance)
		frmChangVehicle.DefInstance.Hide()
	End Sub
	'********************************************************************************************
	'
	Public Sub subReadFile()
		'********************************************************************************************
		'
		'   REMARKS  : When Continue-button is selected

		'   VERSION  : 1996-08-14
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		'-- declare variables
		Dim Path As String 'path to file in use
		' FreeFile supplies this number, and every Input in the two readers uses it.
		Dim nFileNum As Short 'filnumber
		Dim strRegno As String 'part of regno (before .*) should be changed to one variable
		Dim strVehicle As String 'part of regno (before .*) should be changed to one variable
		Dim strDescr As String 'Description should be changed to one variable
		Dim strExt As String 'Extension (should be changed to global)
		' One index is used for both fetch lists, which are parallel: row n of lstDescrip
		' describes row n of lstRegNo. The timer sync keeps them aligned.
		Dim nDex As Short
		Dim nResult As Short
		'--------------------------------------------------------------------------------------------
		'-- get file with regno and description from listbox
		nDex = frmFetchTruck.DefInstance.lstRegNo.SelectedIndex
		' subTruckFetch_Click calls this only when an item is selected, so nDex is not -1 here.
		strRegno = frmFetchTruck.DefInstance.lstRegNo.Items.Item(nDex).ToString
		strDescr = frmFetchTruck.DefInstance.lstDescrip.Items.Item(nDex).ToString
		'--------------------------------------------------------------------------------------------
		'-- set filename and path
		Path = file_path & strRegno
		'--------------------------------------------------------------------------------------------
		'-- Get a free filenumber
		nFileNum = FreeFile
		'--------------------------------------------------------------------------------------------
		'-- get Regnumber, description
		Dim nPoint As Short
		' For an item "ABC123.VEH", the dot is at position 7, strVehicle becomes "ABC123" and
		' strExt becomes "VEH". Upper-casing means a lower-case "tra" also matches the trailer
		' branch.
		nPoint = InStr(strRegno, ".")
		strVehicle = Left(strRegno, nPoint - 1)
		strExt = UCase(Right(strRegno, 3))
		'--------------------------------------------------------------------------------------------
		'***** ERROR ROUTINE *****
		On Error GoTo Main
		'--------------------------------------------------------------------------------------------
		'-- open file
		FileOpen(nFileNum, Path, OpenMode.Input)
		'--------------------------------------------------------------------------------------------
		'-- read file
		If strExt = "VEH" Then
			' A VEH file sets the vehicle registration and description and reads through
			' subReadVehicle. A TRA file sets the trailer fields instead, and any other extension
			' opens and closes the file without reading it.
			globstrRegNo = UCase(strVehicle)
			globstrDescr_Veh = UCase(strDescr)
			Call subReadVehicle(nFileNum)
		ElseIf strExt = "TRA" Then 
			globstrRegNo_Tra = UCase(strVehicle)
			globstrDescr_Tra = UCase(strDescr)
			Call subReadTrailer(nFileNum)
		End If
		'--------------------------------------------------------------------------------------------
		'-- close
		FileClose(nFileNum)
		' Leaves before the handler label, so a normal read never runs the error code.
		Exit Sub
		'--------------------------------------------------------------------------------------------
Main:
		' This label is reached only from a raised error. Errors raised inside subReadVehicle or
		' subReadTrailer also come here, because those readers have no handler of their own.
		nResult = SAVETRUC.FileErrors(Err.Number)
		' A nonzero result from SAVETRUC.FileErrors gives up and closes the file; zero makes
		' Resume run the failing statement again.
		If nResult <> 0 Then
			FileClose(nFileNum)
		Else
			' Resume re-executes the statement that raised the error, so the file operation is
			' retried until it succeeds or FileErrors returns nonzero.
			Resume
		End If
		' Reached only after the file was closed on the error path.
		nFileNum = 0

	End Sub
	'********************************************************************************************
	'
	Public Sub subReadTrailer(ByVal nFileNum As Short)
		'********************************************************************************************
		'
		'   REMARKS  : Get data regarding brake from disk

		'   VERSION  : 03-March-2004
		'
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		nHighestNum_Tra = 0
		' The outer loop reads the header once, then the inner loop reads axle records until end
		' of file, so the outer loop ends after a single pass. An empty file or a header-only file
		' leaves nHighestNum_Tra at 0, and subChange_Trailer then reports info text 192.
		Do Until EOF(nFileNum)
			' Header order: axle count, weight, the value kept in globstrISO939, then the four
			' summed retardations for 100, 200, 300 and 450. The order must match the order in
			' which the file was written.
			Input(nFileNum, globnAxnoTra)
			Input(nFileNum, globnWeightTra)
			' globstrISO939 is also written by subReadVehicle, so it holds the value from
			' whichever file was read last; subChang_Axle_Tra uses it for its brake table lookup.
			Input(nFileNum, globstrISO939)
			Input(nFileNum, arrgSumRet_100_Tra)
			Input(nFileNum, arrgSumRet_200_Tra)
			Input(nFileNum, arrgSumRet_300_Tra)
			Input(nFileNum, arrgSumRet_450_Tra)
			Do Until EOF(nFileNum)
				' The count is raised before the arrays grow, so records are stored from index 1
				' and index 0 stays unused. With two records, the count ends at 2 and each array
				' has indices 0 to 2.
				nHighestNum_Tra = nHighestNum_Tra + 1
				' All eleven arrays grow together and keep earlier records, so the same index
				' refers to the same axle in every array.
				ReDim Preserve arrstrType_Tra(nHighestNum_Tra)
				ReDim Preserve arrnBrakeDiam_Tra(nHighestNum_Tra)
				ReDim Preserve arrnBrake_cyl_Tra(nHighestNum_Tra)
				ReDim Preserve arrnLever_Tra(nHighestNum_Tra)
				ReDim Preserve arrstrTyre_diam_Tra(nHighestNum_Tra)
				ReDim Preserve arrgTyre_radie_Tra(nHighestNum_Tra)
				ReDim Preserve arrnTyre_factor_Tra(nHighestNum_Tra)
				ReDim Preserve arrnBrakeP_100_Tra(nHighestNum_Tra)
				ReDim Preserve arrnBrakeP_200_Tra(nHighestNum_Tra)
				ReDim Preserve arrnBrakeP_300_Tra(nHighestNum_Tra)
				ReDim Preserve arrnBrakeP_450_Tra(nHighestNum_Tra)
				'--------------------------------------------------------------------------------------------
				'-- Read from new file
				Input(nFileNum, arrstrType_Tra(nHighestNum_Tra))
				Input(nFileNum, arrnBrakeDiam_Tra(nHighestNum_Tra))
				Input(nFileNum, arrnBrake_cyl_Tra(nHighestNum_Tra))
				Input(nFileNum, arrnLever_Tra(nHighestNum_Tra))
				Input(nFileNum, arrstrTyre_diam_Tra(nHighestNum_Tra))
				Input(nFileNum, arrgTyre_radie_Tra(nHighestNum_Tra))
				Input(nFileNum, arrnTyre_factor_Tra(nHighestNum_Tra))
				Input(nFileNum, arrnBrakeP_100_Tra(nHighestNum_Tra))
				Input(nFileNum, arrnBrakeP_200_Tra(nHighestNum_Tra))
				Input(nFileNum, arrnBrakeP_300_Tra(nHighestNum_Tra))
				Input(nFileNum, arrnBrakeP_450_Tra(nHighestNum_Tra))
			Loop 
		Loop 


	End Sub
	'********************************************************************************************
	'
	Public Sub subReadVehicle(ByVal nFileNum As Short)
		'********************************************************************************************
		'
		'   REMARKS  : Get data regarding brake from disk

		'   VERSION  : 03-March-2004

		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		nHighestNumber = 0
		' Same structure as subReadTrailer: one header pass, then records until end of file.
		' nHighestNumber stays 0 for a file that holds only a header.
		Do Until EOF(nFileNum)
			' The vehicle header has nine fields, starting with two strings before the driver axle
			' count and the weight.
			Input(nFileNum, globstrVehicle_Driver)
			Input(nFileNum, globstrProduct)
			Input(nFileNum, globnDriver_AxleNo)
			Input(nFileNum, globnWeightVeh)
			Input(nFileNum, globstrISO939)
			Input(nFileNum, arrgSumRet_100)
			Input(nFileNum, arrgSumRet_200)
			Input(nFileNum, arrgSumRet_300)
			Input(nFileNum, arrgSumRet_450)
			Do Until EOF(nFileNum)
				' Records are again 1-based. Vehicle records have twelve fields, one more than
				' trailer records, because of arrstrTerm.
				nHighestNumber = nHighestNumber + 1
				ReDim Preserve arrstrType(nHighestNumber)
				ReDim Preserve arrnBrakeDiam(nHighestNumber)
				ReDim Preserve arrstrTerm(nHighestNumber)
				ReDim Preserve arrnBrake_cyl(nHighestNumber)
				ReDim Preserve arrnLever(nHighestNumber)
				ReDim Preserve arrstrTyre_diam(nHighestNumber)
				ReDim Preserve arrgTyre_radie(nHighestNumber)
				ReDim Preserve arrnTyre_factor(nHighestNumber)
				ReDim Preserve arrnBrakeP_100(nHighestNumber)
				ReDim Preserve arrnBrakeP_200(nHighestNumber)
				ReDim Preserve arrnBrakeP_300(nHighestNumber)
				ReDim Preserve arrnBrakeP_450(nHighestNumber)
				'--------------------------------------------------------------------------------------------
				'-- Read from new file
				Input(nFileNum, arrstrType(nHighestNumber))
				Input(nFileNum, arrnBrakeDiam(nHighestNumber))
				Input(nFileNum, arrstrTerm(nHighestNumber))
				Input(nFileNum, arrnBrake_cyl(nHighestNumber))
				Input(nFileNum, arrnLever(nHighestNumber))
				Input(nFileNum, arrstrTyre_diam(nHighestNumber))
				Input(nFileNum, arrgTyre_radie(nHighestNumber))
				Input(nFileNum, arrnTyre_factor(nHighestNumber))
				Input(nFileNum, arrnBrakeP_100(nHighestNumber))
				Input(nFileNum, arrnBrakeP_200(nHighestNumber))
				Input(nFileNum, arrnBrakeP_300(nHighestNumber))
				Input(nFileNum, arrnBrakeP_450(nHighestNumber))
			Loop 
		Loop 


	End Sub
	'********************************************************************************************
	'
	Public Sub subTimerEvent_Fetch()
		'********************************************************************************************
		'
		'   REMARKS  : Called when timer is activated from Select Brake Element screen
		'            : Synchronizes listboxes for regno and description.

		'   VERSION  : 2001-06-18

		'********************************************************************************************
		' declare variables
		Dim nIndex As Short
		' The registration list leads: its selection and top row are copied to the description
		' list on each call, so both lists show and mark the same rows.
		Dim nDexTop As Short
		'********************************************************************************************
		'**** set variables
		nIndex = frmFetchTruck.DefInstance.lstRegNo.SelectedIndex
		'-- Sync
		If frmFetchTruck.DefInstance.lstDescrip.SelectedIndex <> nIndex Then frmFetchTruck.DefInstance.lstDescrip.SelectedIndex = nIndex
		' For example, if row 4 is selected and row 2 is at the top of lstRegNo, lstDescrip gets
		' SelectedIndex 4 and TopIndex 2. A selection of -1 also clears the description selection.
		' Each value is assigned only when it differs.
		nDexTop = frmFetchTruck.DefInstance.lstRegNo.TopIndex
		If nDexTop <> frmFetchTruck.DefInstance.lstDescrip.TopIndex Then frmFetchTruck.DefInstance.lstDescrip.TopIndex = nDexTop


	End Sub
	'----------------------------------------------------------------------------
	'
	Public Sub subTruckFetch_Click()
		'********************************************************************************************
		'
		'   REMARKS  : When Continue-button is selected

		'   VERSION  : 1996-08-14
		'********************************************************************************************
		'--------------------------------------------------------------------------------------------
		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

		' Without a selection the user gets info text 193, the cursor is reset and focus returns
		' to the registration list; the timer keeps running.
		If frmFetchTruck.DefInstance.lstRegNo.SelectedIndex < 0 Then
			MessageBox.Show(globarrstrInfoTexts(193), " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Cursor.Current = System.Windows.Forms.Cursors.Default
			frmFetchTruck.DefInstance.lstRegNo.Focus()
		Else
			' The timer is stopped before the file is read, so no sync runs while the lists are
			' read and the data is loaded.
			frmFetchTruck.DefInstance.Timer1.Enabled = False
			subReadFile()
			' subCheck_Truck runs only after subReadFile has filled the globals and arrays.
			subCheck_Truck()
		End If

		'----------------------------------------------------------------------------
	End Sub
	
	'******************************************************************************
	Public Sub subChang_Axle_Tra()
		'------------------------------------------------------------------------------
		nFunction = 1
		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		' Same guard as the vehicle version: no selected axle gives info text 234, and nothing
		' else happens apart from nFunction being set to 1.
		If frmChangTrail.DefInstance.lstAxle.SelectedIndex < 0 Then
			Msg = globarrstrInfoTexts(234)
			MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Cursor.Current = System.Windows.Forms.Cursors.Default
		Else
			Dim n As Short
			Dim rad As Short
			n = frmChangTrail.DefInstance.lstAxle.SelectedIndex
			' Val turns the list text, for example " 3", back into the axle number 3.
			rad = VB.Val(frmChangTrail.DefInstance.lstAxle.Items.Item(n).ToString)
			Dim aDex As String
			'** **** Database connection **** 
			If Not fnOpenDatabase("Brake", 0, 0, 0) Then
				Cursor.Current = System.Windows.Forms.Cursors.Default
				End
			End If
			TBOpenTrailer_Brake()
			' The trailer brake table is looked up with globstrISO939 from the last file read. On
			' success the table is closed and the brake trailer form is filled and initialised
			' before the axle number is placed in lblNo.
			If fnGetTb_Trailer_Brake(globstrISO939) Then
				TBCloseTrailer_Brake()
				subfillTextBrakeTra()
				subInitiateBrakeTra()
				frmBrakeTra.DefInstance.lblNo.Text = rad
				Cursor.Current = System.Windows.Forms.Cursors.Default
				If nDirection = 3 Then
				ElseIf nDirection = 7 Then 
				End If
				' The change form is hidden before the brake trailer dialog opens.
				frmChangTrail.DefInstance.Hide()
				UTIL.subShowDialog(frmBrakeTra.DefInstance)
			Else
				' A failed lookup shows info text 175 with a fixed English suffix as an error,
				' then End stops the application.
				Msg = globarrstrInfoTexts(175) & " brake table. Program terminated."
				MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Cursor.Current = System.Windows.Forms.Cursors.Default
				End
			End If
		End If
	End Sub
End Module
