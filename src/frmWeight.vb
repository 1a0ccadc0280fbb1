' A dialog form whose Continue button hands control to the shared routine subCont_Click_frmWeight.
' When the form loads, it passes the shared default instance and its own current height and width
' to subCntrScrn. A lazily created shared instance stands in for a single global form object.
Imports VB = Microsoft.VisualBasic
Friend Class frmWeight
	Inherits System.Windows.Forms.Form

	Private Const Key_Return As Short = 13

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmWeight
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmWeight
		Get
			' A disposed form cannot be shown again, so a closed instance is replaced by a fresh
			' one rather than returned.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmWeight()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmWeight)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

	Private Sub cmdContinue_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Click
		Call subCont_Click_frmWeight()
	End Sub

	Private Sub cmdExit_Click()
		Me.Hide()
	End Sub

	Private Sub cmdExit_GotFocus()
	End Sub

	Private Sub Command1_Click()
		Call subCont_Click_frmWeight()
	End Sub

	Private Sub Command1_GotFocus()
	End Sub

	Private Sub frmWeight_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Call subCntrScrn(DefInstance, Me.Height, Me.Width)
	End Sub

End Class
