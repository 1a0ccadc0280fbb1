' Defines a tyre-table form whose buttons and timer pass work to shared routines (subAdd_Tyre,
' subDel_Tyre, subTimer1Event_Tyre_Tab, subExit_Click_TabTyre). Each control's Enter handler puts
' a hint from globarrstrInfoTexts into lblInfo. One shared default instance is reached through
' DefInstance. The exit button hides this form and shows the menu's default instance, so the
' form's state survives for the next visit.
Imports VB = Microsoft.VisualBasic
Friend Class frmTabTyre
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()
		' The first instance becomes the default only if DefInstance is building it or it is the
		' start-up form; any exception in that check leaves the default unset.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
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
		' Runs after InitializeComponent so the controls already exist when resized.
		subResizeForm(Me, "frmTabTyre")
	End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmTabTyre
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmTabTyre
		Get
			' A disposed default, for example after Closed, is replaced by a fresh form; the flag
			' lets the constructor adopt itself.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmTabTyre()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

	Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
		subAdd_Tyre()
	End Sub
	
	Private Sub cmdAdd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Enter
		lblInfo.Text = globarrstrInfoTexts(92)
	End Sub
	
	Private Sub cmdDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Click
		subDel_Tyre()
	End Sub
	
	Private Sub cmdDelete_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Enter
		lblInfo.Text = globarrstrInfoTexts(93)
	End Sub
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		' Hiding instead of closing keeps the instance undisposed and skips the Closed handler on
		' this path.
		Me.Hide()
		frmTabMenu.DefInstance.Show()
	End Sub
	
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		lblInfo.Text = globarrstrInfoTexts(8)
	End Sub
	
	Private Sub frmTabTyre_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		Me.Text = lblHeader.Text
	End Sub
	
	Private Sub frmTabTyre_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		lblInfo.Text = globarrstrInfoTexts(8)
		subExit_Click_TabTyre()
	End Sub
	
	Private Sub lstFactor_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstFactor.Enter
		' This writes to the default instance's label, not necessarily Me's, and reading
		' DefInstance creates a form if none exists.
		DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
	End Sub
	
	Private Sub tbDiam_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbDiam.Enter
		DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
	End Sub
	
	Private Sub tbFactor_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFactor.Enter
		DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
	End Sub
	
	Private Sub tbRadie_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbRadie.Enter
		DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		subTimer1Event_Tyre_Tab()
	End Sub

       ''' <summary>
       ''' The form is maximized on every load.
       ''' </summary>
       Private Sub frmTabTyre_Load(sender As Object, e As EventArgs) Handles MyBase.Load
           Me.WindowState = FormWindowState.Maximized
       End Sub
   End Class
