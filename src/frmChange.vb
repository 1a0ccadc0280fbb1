Imports VB = Microsoft.VisualBasic
Friend Class frmChange
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Default instance shared by the whole program, so other code can show this form without
	''' holding a reference.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmChange
	''' <summary>
	''' True only while DefInstance is building a new form, which tells the constructor to register
	''' itself as the default.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	
	Const Key_Return As Short = 13
	
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					' Outside DefInstance, an instance becomes the default only when this form
					' declares the program's entry point; any error in the check is ignored.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' Runs after InitializeComponent so the controls it resizes already exist.
		subResizeForm(Me, "frmChange")
	End Sub
	
	Public Shared Property DefInstance() As frmChange
		Get
			' A disposed form cannot be shown again, so a fresh one replaces it.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmChange()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmChange)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		' Sets the shared nDirection to -3 before hiding this form and returning to frmEvaluate.
		nDirection = - 3
		Me.Hide()
		frmEvaluate.DefInstance.Show()
	End Sub
	
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		lblInfo.Text = globarrstrInfoTexts(8)
	End Sub
	
	Private Sub cmdTrailer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTrailer.Click
		' The vehicle and trailer buttons both set nDirection to 3 before handing off to the
		' CHANGE module.
		nDirection = 3
		CHANGE.subChange_Trailer()
	End Sub
	
	Private Sub cmdTrailer_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTrailer.Enter
		lblInfo.Text = globarrstrInfoTexts(248)
	End Sub
	
	Private Sub cmdVehicle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVehicle.Click
		nDirection = 3
		CHANGE.subChange_Vehicle()
	End Sub
	
	Private Sub cmdVehicle_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVehicle.Enter
		lblInfo.Text = globarrstrInfoTexts(247)
	End Sub
	
	Private Sub frmChange_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Centres the form using its current size, which CShort limits to the Short range.
		subCntrScrn(Me, CShort(Me.Height), CShort(Me.Width))
	End Sub
	
	Private Sub frmChange_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		lblInfo.Text = globarrstrInfoTexts(8)
        ' Closing puts back the same info text as focusing the Exit button, then lets CHANGE
        ' handle the exit.
        CHANGE.subExit_Click_Change()
	End Sub
End Class
