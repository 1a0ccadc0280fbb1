''' <summary>
''' A second dialog built on the same pattern: Continue calls subCont_Click_frmWeightTra, and
''' loading passes DefInstance with this form's height and width to subCntrScrn. DefInstance lazily
''' builds one shared instance and rebuilds it once disposed.
''' </summary>
Friend Class frmWeightTra
	Inherits System.Windows.Forms.Form

	Private Const Key_Return As Short = 13

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmWeightTra
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmWeightTra
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag is True only while New frmWeightTra() runs, so code reached from the
				' constructor can tell it is building the shared instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmWeightTra()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmWeightTra)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

	Private Sub cmdContinue_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Click
		Call subCont_Click_frmWeightTra()
	End Sub

	Private Sub cmdExit_Click()
		Me.Hide()
	End Sub

	Private Sub cmdExit_GotFocus()
	End Sub

	Private Sub frmWeightTra_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Call subCntrScrn(DefInstance, Me.Height, Me.Width)
	End Sub

End Class
