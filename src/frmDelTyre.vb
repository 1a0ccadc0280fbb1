' Yes/No form whose No click goes to subNO_deltyre and whose Yes click goes to subDel_Tyre_Record;
' one shared instance comes from DefInstance, and loading passes the form's height and width to
' subCntrScrn.
Option Strict Off
Option Explicit On
Friend Class frmDelTyre
	Inherits System.Windows.Forms.Form
	
	Private Shared m_vb6FormDefInstance As frmDelTyre
	Private Shared m_InitializingDefInstance As Boolean
	Const Key_Return As Short = 13

	Public Shared Property DefInstance() As frmDelTyre
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmDelTyre()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmDelTyre)
			' Assigning Nothing here makes the next DefInstance read construct a fresh form, and
			' so does assigning a form that is later disposed.
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub cmdNo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNo.Click
        subNO_deltyre()
	End Sub


	Private Sub cmdYes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYes.Click
		subDel_Tyre_Record()
	End Sub

	Private Sub frmDelTyre_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        subCntrScrn(Me, Me.Height, Me.Width)
	End Sub
End Class
