' A Windows form for choosing vehicle details from the lstProd and lstAxleNo lists. It shows hint
' text in lblInfo, taken from globarrstrInfoTexts, as controls get focus. Continue hands off to
' subCont_Click_frmVehicle. Exit hides the form and shows frmBromSta's shared instance. Closing
' the form calls subExit_Click_Veh. DefInstance and the constructor together keep one shared
' instance, recreated when missing or disposed.
Partial Class frmVehicleType
	Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		' An instance registers itself as the shared default only while DefInstance is building
		' it, or when this form's type holds the program entry point.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' An empty Catch means any failure in the entry-point lookup leaves the default
				' unset instead of aborting construction.
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' This follows InitializeComponent, so the controls already exist when the form is
		' resized.
		UTIL.subResizeForm(Me, "frmVehicleType")
	End Sub
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmVehicleType
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmVehicleType
		Get
			' A disposed instance, such as one that was closed, is replaced by a new one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' This flag tells the constructor to store itself as the default.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmVehicleType
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	Const Key_Return As Short = 13

	Private Sub cmdContinue_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Click
		
		lblInfo.Text = globarrstrInfoTexts(19)
		Call subCont_Click_frmVehicle()
		
	End Sub
	
	
	Private Sub cmdContinue_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Enter
		
		lblInfo.Text = globarrstrInfoTexts(19)
		
	End Sub

    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click

        ' Hiding, not closing, skips the Closed handler, so subExit_Click_Veh does not run and
        ' this instance stays reusable.
        Me.Hide()
        frmBromSta.DefInstance.Show()

    End Sub
	
	
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		
		lblInfo.Text = globarrstrInfoTexts(245)
		
	End Sub
	
	Private Sub frmVehicleType_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		
		Me.Text = lblHeader.Text
		
	End Sub
	
	Private Sub frmVehicleType_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
		
		Call subExit_Click_Veh()
		
	End Sub
	Private Sub lstAxleNo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstAxleNo.Enter
		
		DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
		
	End Sub
	
	Private Sub lstAxleNo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lstAxleNo.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		cmdContinue_Enter(cmdContinue, New System.EventArgs())
		
		' Asc returns 0 only for the null character, which is then marked handled.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		
	End Sub
	
	Private Sub lstProd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstProd.Enter
		
		DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
		
	End Sub
	Private Sub lstTypeProd_KeyPress(ByRef KeyAscii As Short)
		
		lstAxleNo_Enter(lstAxleNo, New System.EventArgs())
		
	End Sub
	Private Sub Picture1_DblClick()
		
	End Sub
	Private Sub Picture1_GotFocus()
		
		lstProd.Focus()
		
	End Sub
	
	
	Private Sub frmVehicleType_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    End Sub

End Class
