' Shows the brake specification form and forwards its checkbox and print button to BRAKESPE
' routines, putting a help text from globarrstrInfoTexts into lblInfo when a button gains focus.
' One shared default instance is kept: DefInstance creates it on first use or after disposal, and
' the constructor registers itself when built that way or when this form is the entry point's
' type. Exit depends on the global flag globn_SavePrint.
Option Strict Off
Option Explicit On
Friend Class frmBrakeSpec
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Shared default instance returned by DefInstance.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmBrakeSpec
	''' <summary>
	''' True only while DefInstance runs the constructor, so the new form registers itself as the
	''' default.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean

    Const Key_Return As Short = 13

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any exception from the reflection lookup is swallowed, leaving no default
				' instance set.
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
		UTIL.subResizeForm(Me, "frmBrakeSpec")
	End Sub

	Public Shared Property DefInstance() As frmBrakeSpec
		Get
			' A disposed form is replaced, so a closed default form is rebuilt on next access.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmBrakeSpec()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmBrakeSpec)
			m_vb6FormDefInstance = Value
		End Set
	End Property

    Private Sub chkLKV_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLKV.CheckStateChanged
        BRAKESPE.subchkLKV_Click()
    End Sub

    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' When set, frmBromSta is shown and this form stays open.
        If GLOBALS_Renamed.globn_SavePrint Then
            frmBromSta.DefInstance.Show()
        Else
            Me.Hide()
            ' The program is being left and no form is shown any more, so it ends here, as
            ' subNO_PrintBrakeSpec does.
            End

        End If

    End Sub

    Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
        lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(8)
    End Sub

    Private Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        BRAKESPE.subPrintSpec_Click()
    End Sub

    Private Sub cmdPrint_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Enter
        lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(66)
    End Sub
    Private Sub frmBrakeSpec_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' Re-copied on every activation, so the caption follows any header text change.
        Me.Text = lblHeader.Text
    End Sub
    Private Sub frmBrakeSpec_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    End Sub

End Class
