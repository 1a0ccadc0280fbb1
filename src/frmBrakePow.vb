' Shows a brake-related vehicle screen whose buttons and timer hand the real work to shared
' routines such as subChange_Vehicle, subContr_Vehicle, subExit_Click_BrakePow and
' subTimerEvent_Pow. A shared default instance, reached through DefInstance, is what the list-box
' handlers act on. Entering a control writes its help text from globarrstrInfoTexts into lblInfo.
' The constructor registers the default instance, builds the controls, then calls subResizeForm;
' Load then maximizes the window.
Option Explicit On
Friend Class frmBrakePow
Inherits System.Windows.Forms.Form
Const Key_Return As Short = 13

Public Sub New()
	MyBase.New()
	' Only the first instance becomes the default. While DefInstance is building one, the flag
	' makes it register itself without the reflection check.
	If m_vb6FormDefInstance Is Nothing Then
		If m_InitializingDefInstance Then
			m_vb6FormDefInstance = Me
		Else
			' Any reflection failure is swallowed so construction still finishes.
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
	' Runs after InitializeComponent, so the form's controls already exist.
	subResizeForm(Me, "frmBrakePow")
End Sub

#Region "Upgrade Support "
Private Shared m_vb6FormDefInstance As frmBrakePow
Private Shared m_InitializingDefInstance As Boolean
''' <summary>
''' Creates a new form when none is stored or the stored one was disposed, so reading it after the
''' form is closed yields a fresh instance.
''' </summary>
Public Shared Property DefInstance() As frmBrakePow
	Get
		If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
			' The flag is set only for the duration of the constructor call, so that New stores
			' itself as the default.
			m_InitializingDefInstance = True
			m_vb6FormDefInstance = New frmBrakePow()
			m_InitializingDefInstance = False
		End If
		DefInstance = m_vb6FormDefInstance
	End Get
	Set(ByVal Value As frmBrakePow)
		m_vb6FormDefInstance = Value
	End Set
End Property
#End Region

Private Sub cmdChange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdChange.Click

	' nDirection is set before subChange_Vehicle runs, whereas cmdLaw_Click sets it only after its
	' routine returns.
	nDirection = 6
	subChange_Vehicle()
	
End Sub

Private Sub cmdChange_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdChange.Enter
	' Each control's Enter handler picks its own index into globarrstrInfoTexts for the help line.
	lblInfo.Text = globarrstrInfoTexts(100)
End Sub

Private Sub cmdContinue_Click()

	subCont_Click_frmBrakePow()
	
End Sub

Private Sub cmdContinue_GotFocus()

	lblInfo.Text = globarrstrInfoTexts(19)
	
End Sub

Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
	' The exit text is shown before the exit routine runs.
	lblInfo.Text = globarrstrInfoTexts(8)
	subExit_Click_BrakePow()
End Sub

Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter

	lblInfo.Text = globarrstrInfoTexts(19)
	
End Sub

Private Sub cmdLaw_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLaw.Click

	subContr_Vehicle()
	nDirection = 6
	
End Sub

Private Sub cmdLaw_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLaw.Enter

	lblInfo.Text = globarrstrInfoTexts(210)
	
End Sub

Private Sub frmBrakePow_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated

	' The caption is copied from lblHeader on every activation.
	Me.Text = lblHeader.Text
	
End Sub

Private Sub frmBrakePow_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed


End Sub

Private Sub lstB450_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstB450.Enter

	' Clearing the selection with -1 while disabled leaves no item highlighted on entry. This acts
	' on the default instance's list, not necessarily on Me.
	frmBrakePow.DefInstance.lstB450.Enabled = False
	frmBrakePow.DefInstance.lstB450.SelectedIndex = - 1
	frmBrakePow.DefInstance.lstB450.Enabled = True
	
End Sub

Private Sub lstLever_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstLever.DoubleClick

End Sub

Private Sub lstLever_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstLever.Enter

	frmBrakePow.DefInstance.lstLever.Enabled = False
	frmBrakePow.DefInstance.lstLever.SelectedIndex = - 1
	frmBrakePow.DefInstance.lstLever.Enabled = True
	
End Sub

Private Sub lstR450_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstR450.Enter

	frmBrakePow.DefInstance.lstR450.Enabled = False
	frmBrakePow.DefInstance.lstR450.SelectedIndex = - 1
	frmBrakePow.DefInstance.lstR450.Enabled = True
	
End Sub

Private Sub lstRadie_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstRadie.Enter

	frmBrakePow.DefInstance.lstRadie.Enabled = False
	frmBrakePow.DefInstance.lstRadie.SelectedIndex = - 1
	frmBrakePow.DefInstance.lstRadie.Enabled = True
	
End Sub

Private Sub lstType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstType.SelectedIndexChanged

End Sub

Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
	' Each tick is handed to subTimerEvent_Pow.
	subTimerEvent_Pow()
	
End Sub
Private Sub frmBrakePow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Maximizing happens on Load, after the resize done in the constructor.
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    End Sub
End Class
