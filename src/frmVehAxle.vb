' Form for adding and deleting axle entries. The add and delete buttons hand the work to
' TABLES.subAdd_VehicleAxle and TABLES.subDel_VehicleAxle. Entering a control shows a hint from
' globarrstrInfoTexts in lblInfo. Exit hides the form and shows the vehicle menu. Callers share
' one instance through DefInstance, and closing the form runs TABLES.subExit_Click_TabVehAxle.
Option Strict Off
Option Explicit On

Friend Class frmVehAxle
	Inherits System.Windows.Forms.Form
	
	Private Shared m_vb6FormDefInstance As frmVehAxle
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Builds a new form when none exists or the last one was disposed, so a caller after a close
	''' gets a fresh window; the flag is true only while that constructor runs.
	''' </summary>
	Public Shared Property DefInstance() As frmVehAxle
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmVehAxle()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
	Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
		Call TABLES.subAdd_VehicleAxle()
	End Sub
	
	Private Sub cmdAdd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Enter
		
		lblInfo.Text = globarrstrInfoTexts(92)
		
	End Sub
	
	Private Sub cmdDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Click
		
		Call TABLES.subDel_VehicleAxle()
		
	End Sub
	
	Private Sub cmdDelete_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Enter
		
		lblInfo.Text = globarrstrInfoTexts(93)
		
	End Sub
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' Hiding keeps this instance alive, so the Closed handler and its TABLES exit call do not
        ' run on this path.
        Me.Hide()
		frmVehMenu.DefInstance.Show()
	End Sub
	
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		
		lblInfo.Text = globarrstrInfoTexts(8)
		
	End Sub
	
	Private Sub frmVehAxle_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' Copies the header label into the title bar each time the form is activated.
        Me.Text = lblHeader.Text
    End Sub
	
	Private Sub frmVehAxle_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		
		lblInfo.Text = globarrstrInfoTexts(8)
		Call TABLES.subExit_Click_TabVehAxle()
	End Sub


	Private Sub lstAxleNo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstAxleNo.Enter

		' This writes through DefInstance, not Me, so it reaches this form only when this form is
		' the shared instance.
		frmVehAxle.DefInstance.lblInfo.Text = globarrstrInfoTexts(79)

	End Sub

	Private Sub tbNewAxle_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbNewAxle.Enter

		frmVehAxle.DefInstance.lblInfo.Text = globarrstrInfoTexts(79)

	End Sub

	Private Sub tbNewAxleNo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbNewAxleNo.Enter

		frmVehAxle.DefInstance.lblInfo.Text = globarrstrInfoTexts(79)

	End Sub

    Private Sub frmVehAxle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
