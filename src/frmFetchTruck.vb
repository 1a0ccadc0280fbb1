' Form whose buttons, list and timer pass their work to routines outside the class: Continue runs
' subTruckFetch_Click, each timer tick runs subTimerEvent_Fetch, and closing runs
' subExit_Click_TruckFetch. When a button or the list gains focus, lblInfo shows a help text taken
' from globarrstrInfoTexts. DefInstance creates one shared form on demand and keeps it in
' m_vb6FormDefInstance.
Imports VB = Microsoft.VisualBasic
Friend Class frmFetchTruck
	Inherits System.Windows.Forms.Form
	
	Const Key_Return As Short = 13

	Public Sub New()
		MyBase.New()
		' A new form takes the shared slot only when the slot is empty and either DefInstance is
		' building it or this type declares the program's entry point.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any exception from the entry-point lookup is ignored, so the form is then not
				' stored.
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
		subResizeForm(Me, "frmFetchTruck")
	End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmFetchTruck
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmFetchTruck
		Get
			' A disposed form is replaced, so a form that has been closed is never handed out
			' again.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag makes the constructor store itself in the slot.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmFetchTruck()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmFetchTruck)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
    Private Sub cmdContinue_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles cmdContinue.Click
		subTruckFetch_Click
	End Sub


Private Sub cmdContinue_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Enter

    lblInfo.Text = globarrstrInfoTexts(19)
End Sub

    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' Hide keeps the form alive, so the Closed handler and its exit routine do not run here.
        Me.Hide()
    End Sub

    Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
        lblInfo.Text = globarrstrInfoTexts(8)
    End Sub

    Private Sub frmFetchTruck_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Me.Text = lblHeader.Text
    End Sub

    Private Sub frmFetchTruck_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    End Sub

    Private Sub frmFetchTruck_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        lblInfo.Text = globarrstrInfoTexts(8)

        subExit_Click_TruckFetch()
    End Sub

Private Sub lstRegNo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstRegNo.Enter
    lblInfo.Text = globarrstrInfoTexts(110)
End Sub

Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
	subTimerEvent_Fetch
End Sub
End Class
