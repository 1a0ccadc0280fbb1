' Shows a maximized vehicle menu whose brake, driver and product buttons hand off to shared
' routines, while the exit button hides the form and shows the tab menu. When a button gains
' focus, it puts its help text from the global info-text array into the info label. Other code
' reaches the form through one shared instance, which is rebuilt whenever it is missing or
' disposed.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Friend Class frmVehMenu
	Inherits System.Windows.Forms.Form
	Const Key_Return As Short = 13
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmVehMenu
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmVehMenu
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag is true only while the constructor runs, so construction through
				' DefInstance can be told apart from other construction.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmVehMenu()
				m_InitializingDefInstance = False
			End If
			' The setter can replace the instance, including with Nothing, which forces a new form
			' on the next read.
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	Private Sub cmdBrake_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrake.Click
		
		Call subVehTab_Click
		
	End Sub
	
	Private Sub cmdBrake_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrake.Enter
		
		Me.lblInfo.Text = globarrstrInfoTexts(197) 
		
	End Sub
	
	Private Sub cmdDriver_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDriver.Click
		
		Call subDriverTab_Click
		
	End Sub
	
	
	Private Sub cmdDriver_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDriver.Enter
		
		Me.lblInfo.Text = globarrstrInfoTexts(196) 
		
	End Sub
	

	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		' Hiding rather than closing keeps the instance undisposed, so DefInstance returns this
		' same form and its state later.
		Me.Hide
		frmTabMenu.DefInstance.Show
	End Sub
	
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		
		Me.lblInfo.Text = globarrstrInfoTexts(8) 
		
	End Sub
	

	
	Private Sub cmdProduct_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdProduct.Click
		
		Call subProductTab_Click
		
	End Sub
	
	
	
	Private Sub cmdProduct_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdProduct.Enter
		
		Me.lblInfo.Text = globarrstrInfoTexts(195) 
		
	End Sub
	
	Private Sub frmVehMenu_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		
		' The caption is copied from the header label on every activation, so it follows any
		' change made to the header.
		Me.Text = Me.lblHeader.Text
		
	End Sub
	
	Private Sub frmVehMenu_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		WindowState = System.Windows.Forms.FormWindowState.Maximized 
		
	End Sub
	
	Private Sub frmVehMenu_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		 
		' The exit button's help text is restored before the shared exit routine runs.
		Me.lblInfo.Text = globarrstrInfoTexts(8) 
		
		Call subExit_Click_VehMenu
		
	End Sub
End Class
