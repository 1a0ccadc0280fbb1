' A dialog form that offers two change actions, each handed to a CHANGE routine, and shows a help
' text from globarrstrInfoTexts in lblInfo as each control gains focus. A shared default instance
' is kept: DefInstance builds one on demand, and the constructor adopts itself when built that way
' or as the entry point's type. Exit only hides the form, while closing it calls CHANGE's exit
' routine.
Option Strict Off
Option Explicit On
Friend Class frmChangTrail
	Inherits System.Windows.Forms.Form
	
	Private Shared m_vb6FormDefInstance As frmChangTrail
	Private Shared m_InitializingDefInstance As Boolean
	
	Private Const Key_Return As Short = 13
	
	Public Sub New()
		MyBase.New()
		' Only the first instance becomes the default; later direct constructions leave the stored
		' one as it is.
		If m_vb6FormDefInstance Is Nothing Then
			' Set by DefInstance while it constructs, so the new form registers itself here.
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any failure reading the entry point, such as a missing entry point, is swallowed
				' and the form simply stays non-default.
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
		UTIL.subResizeForm(Me, "frmChangTrail")
	End Sub
	
	Public Shared Property DefInstance() As frmChangTrail
		Get
			' A disposed form, for example after Closed, is replaced by a fresh one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmChangTrail()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			' Setting Nothing makes the next Get build a new form.
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub cmdAxle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAxle.Click
		CHANGE.subChang_Axle_Tra()
	End Sub
	
	Private Sub cmdAxle_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAxle.Enter
		lblInfo.Text = globarrstrInfoTexts(100)
	End Sub
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		Me.Hide()
	End Sub
	
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		lblInfo.Text = globarrstrInfoTexts(8)
	End Sub
	
	Private Sub cmdWeight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWeight.Click
		CHANGE.subChang_Weight_Tra()
	End Sub
	
	Private Sub cmdWeight_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWeight.Enter
		lblInfo.Text = globarrstrInfoTexts(99)
	End Sub
	
	Private Sub frmChangTrail_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
	End Sub
	
	Private Sub frmChangTrail_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
		lblInfo.Text = globarrstrInfoTexts(8)
		CHANGE.subExit_Click_ChangTra()
	End Sub
	
	Private Sub lstAxle_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstAxle.Enter
		' Writes to the default instance, which is this form only when this form is the default.
		frmChangTrail.DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
	End Sub
End Class
