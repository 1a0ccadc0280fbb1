' Implements a brake-and-axle form that keeps one shared default instance, built on first use of
' DefInstance and built again once disposed. The buttons and the form's Closed and timer events
' pass the work to routines in the VEHICLE module. Focus events write an entry from
' globarrstrInfoTexts into lblInfo as guidance. Exit hides this form and frmBrakePow, then shows
' frmBromSta.
Option Strict Off
Option Explicit On
Friend Class frmBrakeAxle
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Default instance that DefInstance returns to every caller; it is replaced when it is Nothing
    ''' or disposed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmBrakeAxle
    ''' <summary>
    ''' True only while the DefInstance getter is running New, so the constructor knows to register
    ''' itself as the default.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    Private Const Key_Return As Short = 13

    Public Sub New()
        MyBase.New()
        ' A default instance that already exists is kept; later instances do not replace it.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' EntryPoint can be Nothing, and the NullReferenceException from reading
                ' DeclaringType is swallowed so construction still completes.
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
        ' Runs after InitializeComponent so the controls it may adjust already exist.
        UTIL.subResizeForm(Me, "frmBrakeAxle")
    End Sub

    Public Shared Property DefInstance() As frmBrakeAxle
        Get
            ' A closed form ends up disposed, so this check makes a fresh form rather than handing
            ' out a dead one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' Raising the flag around New makes the constructor assign itself to the shared
                ' field.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmBrakeAxle()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmBrakeAxle)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub cmdContinue_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Click
        ' The info text is updated before VEHICLE takes over.
        lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(19)
        VEHICLE.subCont_Click_frmBrakeAxle()
    End Sub

    Private Sub cmdContinue_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Enter
        lblInfo.Text = globarrstrInfoTexts(19)
    End Sub

    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' Reading frmBrakePow.DefInstance creates that form if it does not exist, only to hide it.
        Me.Hide()
        frmBrakePow.DefInstance.Hide()
        frmBromSta.DefInstance.Show()
    End Sub

    Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
        lblInfo.Text = globarrstrInfoTexts(245)
    End Sub

    Private Sub frmBrakeAxle_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Me.Text = lblHeader.Text
    End Sub

    ''' <summary>
    ''' Closing sets the info text and then runs the VEHICLE exit routine.
    ''' </summary>
    Private Sub frmBrakeAxle_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        lblInfo.Text = globarrstrInfoTexts(8)
        VEHICLE.subExit_Click_Choice()

    End Sub

    Private Sub lstAxleInfo_GotFocus()


    End Sub
    Private Sub lstAxleInfo_KeyPress(ByRef KeyAscii As Short)
    End Sub

    Private Sub lstBrDiam_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstBrDiam.Enter
        ' Goes through DefInstance, so a non-default instance writes to the default form's label,
        ' which may be created here.
        frmBrakeAxle.DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
    End Sub

    Private Sub lstLever_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstLever.DoubleClick
    End Sub

    Private Sub lstLever_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstLever.Enter

    End Sub

    Private Sub lstLever_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lstLever.KeyPress
        ' Only a character with code 0 is marked handled; every other key reaches the list as
        ' usual.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    Private Sub lstRadie_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstRadie.DoubleClick
    End Sub

    Private Sub lstRadie_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstRadie.Enter
        ' Same text index as lstBrDiam, also written through the default instance.
        frmBrakeAxle.DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
    End Sub

    Private Sub lstRadie_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lstRadie.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    Private Sub lstTyreInfo_GotFocus()


    End Sub
	Private Sub lstTyreInfo_KeyPress(ByRef KeyAscii As Short)
    End Sub

    ''' <summary>
    ''' Each tick forwards to VEHICLE.subTimer1Event.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        VEHICLE.subTimer1Event()
    End Sub
  
    Private Sub Picture2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub frmBrakeAxle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Maximizing on Load happens after the constructor's resize call.
        Me.WindowState = Windows.Forms.FormWindowState.Maximized
    End Sub

    Private Sub lstBrDiam_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBrDiam.SelectedIndexChanged

    End Sub
End Class
