' Shows a vehicle table form that keeps one shared default instance, either built lazily by
' DefInstance or taken from the first instance when this form is the program's entry type. Its
' buttons, timer and close event hand their work to routines outside this class. Focusing a button
' puts a help text from globarrstrInfoTexts into lblInfo.
Option Strict Off
Option Explicit On
Friend Class frmTabVehicle
	Inherits System.Windows.Forms.Form
	
	Private Shared m_vb6FormDefInstance As frmTabVehicle
	''' <summary>
	''' True only while DefInstance builds a new form, so the constructor stores that form as the
	''' default.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	
	Public Sub New()
		MyBase.New()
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
		subResizeForm(Me, "frmTabVehicle")
	End Sub
	
	Public Shared Property DefInstance() As frmTabVehicle
		Get
			' A default that is missing or disposed, for example after the form was closed, is
			' replaced with a new form, so callers never get a disposed one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmTabVehicle()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmTabVehicle)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
		subAdd_VehBrake()
	End Sub
	
	Private Sub cmdAdd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Enter
		lblInfo.Text = globarrstrInfoTexts(92)
	End Sub
	
	Private Sub cmdDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Click
		subDel_VehBrake()
	End Sub
	
	Private Sub cmdDelete_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Enter
		lblInfo.Text = globarrstrInfoTexts(93)
	End Sub
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' Hiding instead of closing keeps the form undisposed, so DefInstance returns the same
        ' form later.
        Me.Hide()
        frmTabVehType.DefInstance.Show()
    End Sub
	
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		lblInfo.Text = globarrstrInfoTexts(8)
	End Sub
	
	Private Sub frmTabVehicle_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		Me.Text = lblHeader.Text
	End Sub
	
	Private Sub frmTabVehicle_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		' Sets the same text (index 8) that focusing the exit button shows, then runs the shared
		' exit routine.
		lblInfo.Text = globarrstrInfoTexts(8)
		subExit_Click_TabVehicle()
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		subTimer1Event_Veh_Tab()
	End Sub

    Private Sub frmTabVehicle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs after the constructor's subResizeForm call, so the form always ends up maximized.
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
