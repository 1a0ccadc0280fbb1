' Form for entering a registration number and a description, each with a companion "Tra" text box,
' which passes all four texts to subContRegDescr_Click when Continue is clicked. It keeps a shared
' default instance: the constructor stores itself as the default when DefInstance creates it or
' when the program's entry point is declared on this form type. Entering any field or button shows
' a help text from globarrstrInfoTexts in lblInfo. Exit hides the form, refreshes frmGraph's
' pressure-change enabling and shows frmGraph's default instance.
Partial Friend Class frmRegDescr
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				' The DefInstance getter sets the flag before calling New, so this new instance
				' becomes the default.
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
		' Called after InitializeComponent, so the form's controls already exist when it is
		' resized.
		Call subResizeForm(Me, "frmRegDescr")
	End Sub
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmRegDescr
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmRegDescr
		Get
            ' A disposed default, such as one already closed, is replaced by a new form.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmRegDescr()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmRegDescr)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 

    Private Sub cmdContinue_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Click
        Call subContRegDescr_Click(tbRegNo.Text, tbRegNoTra.Text, tbDescrip.Text, tbDescripTra.Text)
    End Sub
    Private Sub cmdContinue_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Enter
        lblInfo.Text = globarrstrInfoTexts(19)
    End Sub
    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' Hide instead of Close leaves the default instance alive for the next use.
        Me.Hide()
        frmGraph.DefInstance.setPressureChangeEnabling()
        frmGraph.DefInstance.Show()
    End Sub
    Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
        lblInfo.Text = globarrstrInfoTexts(8)
    End Sub
	
    Private Sub frmRegDescr_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Me.Text = lblHeader.Text
    End Sub
    Private Sub frmRegDescr_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    End Sub	
    ''' <summary>
    ''' All four text boxes show the same help text, entry 107.
    ''' </summary>
    Private Sub tbDescrip_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbDescrip.Enter
        lblInfo.Text = globarrstrInfoTexts(107)
    End Sub
    Private Sub tbDescripTra_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbDescripTra.Enter
        lblInfo.Text = globarrstrInfoTexts(107)
    End Sub
    Private Sub tbRegNo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbRegNo.Enter
        lblInfo.Text = globarrstrInfoTexts(107)
    End Sub
    Private Sub tbRegNoTra_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbRegNoTra.Enter
        lblInfo.Text = globarrstrInfoTexts(107)
    End Sub
End Class
