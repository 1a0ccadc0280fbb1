' Windows Forms screen that keeps one shared default instance, created on demand through
' DefInstance and registered by the constructor. Its buttons hand their work to routines in other
' modules. Change and Law both set nDirection to 7 after their routine returns. Entering a control
' puts an entry from globarrstrInfoTexts into lblInfo, and entering a list box clears its
' selection and sends focus to the exit button. A timer forwards every tick to
' subTimerEvent_PowTra.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Reflection
Friend Class frmBraPowTra
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Shared default instance; set by the constructor, by DefInstance or by its setter.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmBraPowTra
	Private Shared m_InitializingDefInstance As Boolean
	Private Const Key_Return As Short = 13
	
	''' <summary>
	''' Becomes the default instance only while DefInstance is building it, or when this form's type
	''' declares the assembly entry point. If EntryPoint is Nothing, the reflection call throws and
	''' the empty Catch swallows it, so the form is simply not registered.
	''' </summary>
	Public Sub New()
		MyBase.New()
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
		InitializeComponent()
		UTIL.subResizeForm(Me, "frmBrakePow")
	End Sub
	
	Public Shared Property DefInstance() As frmBraPowTra
		Get
			' A closed, disposed form is replaced by a fresh one on the next access.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' While this flag is set, the constructor stores the new object as the default
				' instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmBraPowTra()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmBraPowTra)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub cmdChange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdChange.Click
		CHANGE.subChange_Trailer()
		nDirection = 7
	End Sub
	
	Private Sub cmdChange_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdChange.Enter
		lblInfo.Text = globarrstrInfoTexts(100)
	End Sub
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		' Shows the same text as on Enter before the exit routine runs.
		lblInfo.Text = globarrstrInfoTexts(19)
		subExit_Click_BrakePowTR()
	End Sub
	
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		lblInfo.Text = globarrstrInfoTexts(19)
	End Sub
	
	Private Sub cmdLaw_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLaw.Click
		subContr_Trailer()
		nDirection = 7
	End Sub
	
	Private Sub cmdLaw_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLaw.Enter
		lblInfo.Text = globarrstrInfoTexts(210)
	End Sub
	
	Private Sub frmBraPowTra_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		' Copies the header into the caption on every activation, so later header changes reach
		' the title bar.
		Me.Text = lblHeader.Text
	End Sub
	
	Private Sub frmBraPowTra_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed

	End Sub
	
	Private Sub lstB450_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstB450.Enter
		'Reset back to original selection on tab
		frmBraPowTra.DefInstance.lstB450.Enabled = False
		frmBraPowTra.DefInstance.lstB450.SelectedIndex = -1
		frmBraPowTra.DefInstance.lstB450.Enabled = True
		frmBraPowTra.DefInstance.cmdExit.Focus() 'Hopp över listan vid tabulering, annars infinit loop
	End Sub
	
	Private Sub lstR450_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstR450.Enter
		'Reset back to original selection on tab
		frmBraPowTra.DefInstance.lstR450.Enabled = False
		frmBraPowTra.DefInstance.lstR450.SelectedIndex = -1
		frmBraPowTra.DefInstance.lstR450.Enabled = True
		frmBraPowTra.DefInstance.cmdExit.Focus() 'Hopp över listan vid tabulering, annars infinit loop
	End Sub
	
	Private Sub lstRadie_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstRadie.Enter
		'Reset back to original selection on tab
		frmBraPowTra.DefInstance.lstRadie.Enabled = False 
		frmBraPowTra.DefInstance.lstRadie.SelectedIndex = - 1
		frmBraPowTra.DefInstance.lstRadie.Enabled = True 
		frmBraPowTra.DefInstance.cmdExit.Focus() 'Hopp över listan vid tabulering, annars infinit loop
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		' All timer work is done by the module routine.
		subTimerEvent_PowTra()
	End Sub

	Private Sub frmBraPowTra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Maximizes on load, after the constructor has already resized the form under the key
		' "frmBrakePow".
		Me.WindowState = FormWindowState.Maximized
	End Sub
End Class
