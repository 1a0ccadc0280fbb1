Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Friend Class frmTruckSave
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Shared instance handed out by DefInstance; it lives across openings of the window until it
	''' is disposed or replaced.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmTruckSave
	Private Shared m_InitializingDefInstance As Boolean

	Const Key_Return As Short = 13

	Public Shared Property DefInstance() As frmTruckSave
		Get
			' A closed form is disposed and cannot be shown again, so a disposed instance is
			' treated like a missing one and a fresh form is built in its place.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag is true only while the constructor runs.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmTruckSave()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmTruckSave)
			' Assigning only swaps the shared reference; the previous form is not closed or
			' disposed here.
			m_vb6FormDefInstance = Value
		End Set
	End Property

    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' Leaving without saving goes on to the question whether to print the brake
        ' specification; its No returns to frmBromSta, or ends the program when globn_SavePrint
        ' is zero.
        Call subExit_Click_TruckSave()
    End Sub

    Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
        ' Info text 8 is also what the status label is reset to when the form closes.
        lblInfo.Text = globarrstrInfoTexts(8)
    End Sub

    Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
        Call subTruckSave_Click()
    End Sub

    Private Sub cmdSave_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Enter
        lblInfo.Text = globarrstrInfoTexts(104)
    End Sub

    Private Sub frmTruckSave_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' Copied on every activation, so the caption follows the header label even if it changed
        ' meanwhile.
        Me.Text = lblHeader.Text 'ny 99-02-22
    End Sub

    Private Sub frmTruckSave_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    End Sub

    Private Sub frmTruckSave_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        Me.lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(8)
    End Sub
End Class
