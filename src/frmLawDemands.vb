Option Strict Off
Option Explicit On
Friend Class frmLawDemands
	Inherits System.Windows.Forms.Form

	Private Shared m_vb6FormDefInstance As frmLawDemands
	Private Shared m_InitializingDefInstance As Boolean

	Public Sub New()
		MyBase.New()
		' Only the instance built by DefInstance, or one whose type declares the entry point,
		' becomes the shared default; the Try guards the case where EntryPoint is Nothing.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		UTIL.subResizeForm(Me, "frmLawDemands")
	End Sub

	Public Shared Property DefInstance() As frmLawDemands
		Get
			' A disposed default is replaced, so callers never get a closed form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmLawDemands()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmLawDemands)
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub cmdContinue_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Click
		' The texts and the three laws are filled by EVALUATE.subFill_Text_Law before the form is shown.
		EVALUATE.subCont_Click_frmLawDem()
	End Sub

	Private Sub cmdContinue_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Enter
		lblInfo.Text = globarrstrInfoTexts(19)
	End Sub

	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		EVALUATE.subExit_Click_LawDemands()
	End Sub

	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		lblInfo.Text = globarrstrInfoTexts(8)
	End Sub

	Private Sub lstLawDem_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstLawDem.Enter
		lblInfo.Text = globarrstrInfoTexts(243)
	End Sub

	Private Sub frmLawDemands_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		' Copied on every activation so the title bar follows the header set by subFill_Text_Law.
		Me.Text = lblHeader.Text
	End Sub

	Private Sub frmLawDemands_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
	End Sub

End Class
