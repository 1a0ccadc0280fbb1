' A Windows Forms form that hands its add, delete, timer and close work to outside subroutines,
' and writes a help text from the shared globarrstrInfoTexts array into lblInfo whenever a control
' gains focus. One shared default instance is built on demand through DefInstance, and the exit
' button swaps this form for the menu form's default instance.
Option Strict Off
Option Explicit On

Friend Class frmTabTyreTra
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmTabTyreTra
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmTabTyreTra
		Get
			' A new instance is built on first use and again after the previous one was disposed
			' (for example, once the form has closed), and m_InitializingDefInstance is True only
			' while that constructor runs.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmTabTyreTra()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmTabTyreTra)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

    Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
        subAdd_TyreTra()
    End Sub


    Private Sub cmdAdd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Enter
        lblInfo.Text = globarrstrInfoTexts(92)
    End Sub


	Private Sub cmdDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Click
        subDel_TyreTra()
    End Sub


    Private Sub cmdDelete_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Enter
        lblInfo.Text = globarrstrInfoTexts(93)
    End Sub


	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' Hiding does not close or dispose the form, so the Closed handler does not run, and
        ' DefInstance later returns this same form with its control contents intact.
        Me.Hide()
        frmTabMenu.DefInstance.Show()
    End Sub


    Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
        lblInfo.Text = globarrstrInfoTexts(8)
    End Sub


    Private Sub frmTabTyreTra_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' The title bar is copied from lblHeader on every activation, so a header change shows in
        ' the caption the next time the form is activated.
        Me.Text = lblHeader.Text
    End Sub


	Private Sub frmTabTyreTra_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        WindowState = System.Windows.Forms.FormWindowState.Maximized
    End Sub


    Private Sub frmTabTyreTra_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        lblInfo.Text = globarrstrInfoTexts(8)
        ' After a close the form is disposed, so the next DefInstance access builds a fresh form.
        subExit_Click_TabTyreTra()
    End Sub


    Private Sub lstBrakeDiam_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstBrakeDiam.Enter
        ' This writes to the default instance's label, not to Me, so on any other instance of this
        ' form the focused form's own label stays unchanged.
        DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
    End Sub


    Private Sub tbBrakeDiam_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbBrakeDiam.Enter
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
        ' Each tick passes all work to the shared timer routine, and nothing here starts or stops
        ' the timer.
        subTimer1Event_TyreTra_Tab()
    End Sub
End Class
