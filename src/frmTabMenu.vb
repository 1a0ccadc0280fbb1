Friend Class frmTabMenu
	Inherits System.Windows.Forms.Form
	'Detta är frmTabMenu
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmTabMenu
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmTabMenu
		Get
			' A fresh form is built when none exists or the last one was disposed. The flag makes
			' the constructor store the new form as the default instance.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmTabMenu()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmTabMenu)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	Private Const Key_Return As Short = 13
	
	' ---- Knapp Avsluta - Initierad   ----------------------
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		' Hiding instead of closing keeps the form undisposed, so DefInstance hands back this same
		' form next time and the Closed handler does not run.
		Me.Hide()
		frmBromSta.DefInstance.Show()
		
	End Sub
	
	''' <summary>
	''' Each Enter handler shows the help text for the focused button in lblInfo, picked by a fixed
	''' index into globarrstrInfoTexts.
	''' </summary>
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		lblInfo.Text = globarrstrInfoTexts(245)
	End Sub
	
	' ---- Knapp Släp 254- Initierad
	Private Sub cmdTrailer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTrailer.Click
		subTrailerTab_Click()
		
	End Sub
	
	Private Sub cmdTrailer_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTrailer.Enter
		lblInfo.Text = globarrstrInfoTexts(81)
	End Sub
	
	' ---- Knapp Lastbil - Initierad
	Private Sub cmdTruck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTruck.Click
		
		subTruckTab_Click()
		
	End Sub
	
	Private Sub cmdTruck_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTruck.Enter
		lblInfo.Text = globarrstrInfoTexts(223)
	End Sub
	
	' ---- Knapp Däck till Lastbil- Initierad
	Private Sub cmdTyre_Tra_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTyre_Tra.Click
		subTyreTraTab_Click()
		
	End Sub
	
	Private Sub cmdTyre_Tra_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTyre_Tra.Enter
		lblInfo.Text = globarrstrInfoTexts(227)
	End Sub
	
	' ---- Knapp Dack till Bil - Initierad
	Private Sub cmdTyre_Veh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTyre_Veh.Click
		
		subTyreTab_Click()
		
		
		
	End Sub
	
	Private Sub cmdTyre_Veh_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTyre_Veh.Enter
		lblInfo.Text = globarrstrInfoTexts(82)
	End Sub
	
	' ---- Knapp Bil - Initierad
	Private Sub cmdVehicle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVehicle.Click
		
		nDirection = 8
		subVehicleMenuTab_Click()
	End Sub
	
	Private Sub cmdVehicle_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVehicle.Enter
		lblInfo.Text = globarrstrInfoTexts(222)
	End Sub
	
	Private Sub frmTabMenu_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		' The caption is copied from lblHeader on every activation, so header text set after load
		' still reaches the title bar.
		Me.Text = lblHeader.Text
	End Sub
	
	Private Sub frmTabMenu_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		'Declare Local variable
		
		Dim nFirstVertSeparatorLength, nSecondVertSeparatorLength, nThirdVertSeparatorLength As Short
		Dim SeparatorPen As New Pen(Color.Black, 1)
		Dim nVertSeparatorLeft, nHorzSeparatorLeft, nVertSeparatorMiddle, nHorzSeparatorTop As Single
		
		'Calculate length for separator lines
		
		'UPGRADE_WARNING: Egenskapen Left har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		nHorzSeparatorLeft = lblMessage1.Left
		'UPGRADE_WARNING: Egenskapen Left har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		'UPGRADE_WARNING: Egenskapen Width har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		nVertSeparatorLeft = cmdTyre_Veh.Left + cmdTyre_Veh.Width
		' With the designer layout this is 120 - (64 + 41) = 15. The midpoint is then 15 / 2 + 105
		' = 112.5, level with Line1 at Top 112.
		nFirstVertSeparatorLength = cmdTrailer.Top - (cmdTyre_Veh.Top + cmdTyre_Veh.Height)
		nVertSeparatorMiddle = nFirstVertSeparatorLength / 2 + (cmdTyre_Veh.Top + cmdTyre_Veh.Height)
		'UPGRADE_WARNING: Egenskapen Top har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		'UPGRADE_WARNING: Egenskapen Bottom har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		nHorzSeparatorTop = Line1.Top
		nHorzSeparatorTop = Line1.Bottom
		' Joins the button's right edge (367 + 160 = 527) at the gap midpoint to the left edge of
		' the message label at the separator's bottom.
		Me.CreateGraphics().DrawLine(SeparatorPen, nVertSeparatorLeft, nVertSeparatorMiddle, nHorzSeparatorLeft, nHorzSeparatorTop)
		
		'UPGRADE_WARNING: Egenskapen Left har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		nHorzSeparatorLeft = lblMessage2.Left
		'UPGRADE_WARNING: Egenskapen Left har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		'UPGRADE_WARNING: Egenskapen Width har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		nVertSeparatorLeft = cmdTyre_Tra.Left + cmdTyre_Tra.Width
		' With the designer layout this is 224 - (168 + 41) = 15, giving a midpoint of 216.5
		' beside Line5 at Top 216.
		nSecondVertSeparatorLength = cmdTruck.Top - (cmdTyre_Tra.Top + cmdTyre_Tra.Height)
		nVertSeparatorMiddle = nSecondVertSeparatorLength / 2 + (cmdTyre_Tra.Top + cmdTyre_Tra.Height)
		'UPGRADE_WARNING: Egenskapen Top har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		'UPGRADE_WARNING: Egenskapen Bottom har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		nHorzSeparatorTop = Line5.Top
		nHorzSeparatorTop = Line5.Bottom
		Me.CreateGraphics().DrawLine(SeparatorPen, nVertSeparatorLeft, nVertSeparatorMiddle, nHorzSeparatorLeft, nHorzSeparatorTop)
		
		'UPGRADE_WARNING: Egenskapen Left har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		nHorzSeparatorLeft = lblMessage3.Left
		'UPGRADE_WARNING: Egenskapen Left har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		'UPGRADE_WARNING: Egenskapen Width har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		nVertSeparatorLeft = cmdExit.Left + cmdExit.Width
		' With the designer layout this is 280 - (224 + 41) = 15, giving a midpoint of 272.5
		' beside Line6 at Top 272.
		nThirdVertSeparatorLength = cmdExit.Top - (cmdTruck.Top + cmdTruck.Height)
		nVertSeparatorMiddle = nThirdVertSeparatorLength / 2 + (cmdTruck.Top + cmdTruck.Height)
		'UPGRADE_WARNING: Egenskapen Top har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		'UPGRADE_WARNING: Egenskapen Bottom har ett nytt beteende. Klicka om du vill ha fler hjälpdata.
		nHorzSeparatorTop = Line6.Top
		nHorzSeparatorTop = Line6.Bottom
		Me.CreateGraphics().DrawLine(SeparatorPen, nVertSeparatorLeft, nVertSeparatorMiddle, nHorzSeparatorLeft, nHorzSeparatorTop)
		
		' Maximising comes after all separator coordinates have been read from the control
		' positions.
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		
	End Sub
	
	Private Sub frmTabMenu_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
		' The info text is set before subExit_Click_TabMenu runs.
		lblInfo.Text = globarrstrInfoTexts(8)
		subExit_Click_TabMenu()
		
		
	End Sub
End Class
