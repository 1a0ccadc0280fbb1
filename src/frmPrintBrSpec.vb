Option Strict Off
Option Explicit On
Friend Class frmPrintBrSpec
	Inherits System.Windows.Forms.Form

	Private Shared m_vb6FormDefInstance As frmPrintBrSpec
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
		UTIL.subResizeForm(Me, "frmPrintBrSpec")
	End Sub

	Public Shared Property DefInstance() As frmPrintBrSpec
		Get
			' A disposed default is replaced, so callers never get a closed form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmPrintBrSpec()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmPrintBrSpec)
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub cmdYes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYes.Click
		' The texts are filled by BRAKESPE.subFillText_PrintBrake before the form is shown.
		BRAKESPE.subYes_PrintBrakeSpec()
	End Sub

	Private Sub cmdYes_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYes.Enter
		lblInfo.Text = globarrstrInfoTexts(66)
	End Sub

	Private Sub cmdNo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNo.Click
		BRAKESPE.subNO_PrintBrakeSpec()
	End Sub

	Private Sub cmdNo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNo.Enter
		lblInfo.Text = globarrstrInfoTexts(8)
	End Sub

	Private Sub frmPrintBrSpec_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		' Copied on every activation so the title bar follows the header.
		Me.Text = lblHeader.Text
	End Sub

	Private Sub frmPrintBrSpec_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
	End Sub

End Class
