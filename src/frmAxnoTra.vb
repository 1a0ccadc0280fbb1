''' <summary>
''' A form that shows the lstAxno list maximized, with Continue handing control to
''' TRAILER.subCont_Click_frmAxnoTra and Exit hiding this form and showing frmBromSta's default
''' instance. The shared DefInstance property keeps one reusable instance, while focus changes put
''' help texts from GLOBALS_Renamed.globarrstrInfoTexts into lblInfo.
''' </summary>
Friend Class frmAxnoTra
	Inherits System.Windows.Forms.Form
	'**********************************************************************
	' Filename	: frmAxnoTra.FRM
	' Project	: BROMS
	' Module	: ---
	' Date		: 17-06-24
	'
	' Description : Form for choosing axlar vid LIKA PLAT
	'**********************************************************************

	Public Shared Property DefInstance As frmAxnoTra
		Set(Value As frmAxnoTra)
			m_vb6FormDefInstance = Value
		End Set
		Get
			' A new instance is built when none exists or the old one was disposed; the flag tells
			' the constructor to register that object as the default.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmAxnoTra
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
	End Property
	Private Shared m_vb6FormDefInstance As frmAxnoTra
	Private Shared m_InitializingDefInstance As Boolean


	Const Key_Return As Short = 13

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Outside DefInstance, a new form becomes the default only when its type declares
				' the program's entry point; any exception from this lookup is ignored so
				' construction continues.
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
		UTIL.subResizeForm(Me, "frmAxnoTra")

		' After the generic resize, the list is made taller by screen mode: 13 pixels for 0, and
		' 20 for 1 or 2; any other value leaves it unchanged.
		Select Case GLOBALS_Renamed.nScreen
			Case 0 'Use the resolutions 800x600
				lstAxno.Height = lstAxno.Height + 13
			Case 1 'Use the resolutions 1024x768
				lstAxno.Height = lstAxno.Height + 20
			Case 2 'Use the resolutions 1024x768 (19-tumsskärm)
				lstAxno.Height = lstAxno.Height + 20
		End Select
	End Sub

	Private Sub cmdContinue_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Click
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(19)

		TRAILER.subCont_Click_frmAxnoTra()
	End Sub

	Private Sub cmdContinue_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Enter
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(19)
	End Sub

	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		' Hide does not close the form, so the Closed handler and its TRAILER exit call do not run
		' on this path.
		Me.Hide()
		frmBromSta.DefInstance.Show()
	End Sub

	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(245)
	End Sub

	Private Sub frmAxnoTra_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		'Set the form caption
		Me.Text = lblHeader.Text
	End Sub

	Private Sub frmAxnoTra_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		TRAILER.subExit_Click_AxnoTra()
	End Sub

	Private Sub lstAxno_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstAxno.Enter
		frmAxnoTra.DefInstance.lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(16)
	End Sub
    Private Sub frmAxnoTra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
