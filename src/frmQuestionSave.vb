''' <summary>
''' Asks the user whether to save, with Yes and No buttons that pass straight to subYesSave_Click
''' and subNoSave_Click, plus vehicle and trailer check boxes. One shared default instance is built
''' lazily by DefInstance. Entering a control shows its help text from globarrstrInfoTexts in
''' lblInfo. Each load or visibility change enables the check boxes by axle count and maximizes the
''' form.
''' </summary>
Friend Class frmQuestionSave
	Inherits System.Windows.Forms.Form
	Private Const Key_Return As Short = 13	

    Private Shared m_vb6FormDefInstance As frmQuestionSave
    ''' <summary>
    ''' True only while DefInstance is constructing, so New registers that new form as the default.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					' A failure here, such as a missing entry point, is swallowed, leaving the
					' default unset.
					If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' Runs after InitializeComponent, so the controls already exist when it is called.
		Call UTIL.subResizeForm(Me, "frmQuestionSave")
	End Sub

    Public Shared Property DefInstance() As frmQuestionSave
        Get
            ' A disposed default, for example after the form was closed, is replaced by a fresh
            ' one on the next access.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmQuestionSave()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal value As frmQuestionSave)
            m_vb6FormDefInstance = value
        End Set
    End Property

	Private Sub chkTrailer_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTrailer.Enter
        ' Writes to the default instance's label, not Me, and may create that instance.
        frmQuestionSave.DefInstance.lblInfo.Text = globarrstrInfoTexts(239)

	End Sub

	Private Sub chkVehicle_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkVehicle.Enter
        frmQuestionSave.DefInstance.lblInfo.Text = globarrstrInfoTexts(239)

	End Sub


    Private Sub cmdNo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNo.Click

        Call subNoSave_Click()

    End Sub

    Private Sub cmdNo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNo.Enter

        Me.lblInfo.Text = globarrstrInfoTexts(8)

    End Sub


    Private Sub cmdYes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYes.Click

        Call subYesSave_Click()

    End Sub

    Private Sub cmdYes_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYes.Enter

        Me.lblInfo.Text = globarrstrInfoTexts(104)

    End Sub

    Private Sub frmQuestionSave_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

        ' The title bar copies the header label on each activation.
        Me.Text = Me.lblHeader.Text

    End Sub

    Private Sub frmQuestionSave_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load, MyBase.VisibleChanged

        ' A choice with zero axles is disabled so it cannot be picked. The form is only hidden
        ' between showings, so this runs each time it is shown, for what is entered by then.
        chkVehicle.Enabled = globnDriver_AxleNo <> 0

        chkTrailer.Enabled = globnAxnoTra <> 0

        Me.WindowState = FormWindowState.Maximized

    End Sub

End Class
