Option Strict Off
Option Explicit On
Friend Class frmBrakeTra
	Inherits System.Windows.Forms.Form
	'**************************************************************
	' Purpose:
	'   In this form both the brake cylinder and brake disc
	'   will be shown
	'
	'**************************************************************
	
	Private Shared m_vb6FormDefInstance As frmBrakeTra
	Private Shared m_InitializingDefInstance As Boolean
	
	Const Key_Return As Short = &HDs
	
	Public Shared Property DefInstance() As frmBrakeTra
		Get
			' A default instance that is missing or already disposed is replaced by a new form, so
			' callers of DefInstance never get a closed window.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag is raised only around this construction so that the constructor records
				' the new form as the default instance even when it is not the start-up form.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmBrakeTra()
				m_InitializingDefInstance = False
			End If
			' Returns the shared form, so event handlers that go through DefInstance act on the
			' same controls as Me only while this form is the default instance.
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmBrakeTra)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub cmdContinue_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Click
		'**************************************************************
		' Purpose:
		'   Find out all correct peoperties of the chosen combination
		'   and write correct data to the truck database
		'
		' Revised:    06-03-20
		'**************************************************************
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(19)
		
		TRAILER.subCont_Click_frmBrakeTra()
		
	End Sub
	
	
	Private Sub cmdContinue_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Enter
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(19)
	End Sub
	
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		'***************************************************************
		' Purpose:
		'   Remove this form and return to formBromSta to redo the process
		'
		' Revised:    06-03-20
		'***************************************************************
		
		Me.Hide()
		' The power form is hidden as well, so only frmBromSta stays visible for the new run.
		frmBraPowTra.DefInstance.Hide()
		'
		frmBromSta.DefInstance.Show()
		
	End Sub
	
	
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(245)
	End Sub
	
	
	Private Sub frmBrakeTra_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		'**************************************************************
		' Purpose:
		'   Set right form name on screen
		'
		' Revised:    06-03-17
		'**************************************************************
		
		Me.Text = lblHeader.Text
		
	End Sub
	
	
	Private Sub frmBrakeTra_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		'******************************************************************
		' Purpose:
		'   Call exitsub and remove all forms
		'
		' Revised:    06-03-17
		'******************************************************************
		
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(8)
		
		' Closing the form by any means runs the trailer exit routine, not just the Continue or
		' Exit buttons.
		TRAILER.subExit_Click_frmBrakeTra()
		
	End Sub
	
	Private Sub lstLever_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstLever.SelectedIndexChanged
		'**************************************************************
		' Purpose:
		'   Get axle no, which correspond to the chosen brake lever
		'
		' Revised:    06-03-20
		'**************************************************************
		
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(16)
		
		' SelectedIndex is -1 when no lever is chosen, and then an empty axle string is passed
		' instead of indexing the list.
		If Not DefInstance.lstLever.SelectedIndex < 0 Then
			' lstAxle is read at the lever's index, so both lists must be filled in the same order
			' and lstAxle must hold at least as many items as lstLever.
			TRAILER.subShowTyre(DefInstance.lstAxle.Items(DefInstance.lstLever.SelectedIndex).ToString, 8)
		Else
			TRAILER.subShowTyre("", 8)
		End If
		
	End Sub
	
	Private Sub lstLever_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstLever.Enter
		DefInstance.lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(16)
	End Sub
	
	Private Sub lstRadie_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstRadie.SelectedIndexChanged
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(16)
	End Sub
	
	
	Private Sub lstRadie_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstRadie.DoubleClick
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(16)
	End Sub
	
	Private Sub lstRadie_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstRadie.Enter
		DefInstance.lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(16)
	End Sub
	
	Private Sub Picture2_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(16)
	End Sub
	
	Private Sub Picture2_GotFocus()
		lstLever.Focus()
	End Sub
	
	Private Sub Picture3_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		lstRadie_DoubleClick(lstRadie, New System.EventArgs())
	End Sub
	
	Private Sub Picture3_GotFocus()
		lstRadie.Focus()
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		'****************************************************************
		' Purpose:
		'   Make Brake CYL No change ,when wheel is turned fast,into DUMMY_CYL,
		'   which is positioned as normal Brake Cyl No on screen
		'   This is done because we want to be able to catch the  WheelPulses
		'   but we dont want to show the value of the no while turning of wheel
		'
		' Revised:    06-04-27
		'****************************************************************
		TRAILER.subTimer1Event_Tra()
	End Sub
	
	Private Sub Timer2_Timer()
		'****************************************************************
		' Purpose:
		'   Make the deblocking of UNBRAKING global
		'
		' Revised:    06-05-05
		'****************************************************************
		TRAILER.subTimer2Event_Tra()
	End Sub
	
	Private Sub Picture2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
		
	End Sub
	
	Private Sub frmBrakeTra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		' The form is maximized when it loads, whatever Location and ClientSize the designer gives
		' it.
		Me.WindowState = FormWindowState.Maximized
	End Sub
End Class
