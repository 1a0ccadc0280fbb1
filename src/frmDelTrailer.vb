' Yes/No form that hands each button click to the shared routines subDel_Trailer_Rec or
' subNo_DelTrailer; one shared instance is reached through DefInstance, and on load the form
' passes itself and its size to subCntrScrn.
Option Strict Off
Option Explicit On
Friend Class frmDelTrailer
	Inherits System.Windows.Forms.Form
	
	Private Shared m_vb6FormDefInstance As frmDelTrailer
	Private Shared m_InitializingDefInstance As Boolean
	Const Key_Return As Short = 13

	Public Shared Property DefInstance() As frmDelTrailer
		Get
			' A new form is built when none is stored or the stored one has been disposed, so
			' reading DefInstance after Close never returns a dead form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmDelTrailer()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmDelTrailer)
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub cmdNo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNo.Click
		subNo_DelTrailer()
	End Sub


	Private Sub cmdYes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYes.Click
		subDel_Trailer_Rec()
	End Sub

	Private Sub frmDelTrailer_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        subCntrScrn(Me, Me.Height, Me.Width)
	End Sub
End Class
