Option Strict Off
Option Explicit On
''' <summary>
''' Status window shown by clsPrint while a page is drawn. The caller sets its caption, so it has
''' no header label of its own.
''' </summary>
Friend Class printing
	Inherits System.Windows.Forms.Form

	Private Shared m_vb6FormDefInstance As printing
	Private Shared m_InitializingDefInstance As Boolean

	Public Sub New()
		MyBase.New()
		' Only the instance built by DefInstance, or one whose type declares the entry point,
		' becomes the shared default; the Try guards the case where EntryPoint is Nothing.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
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
		UTIL.subResizeForm(Me, "printing")
	End Sub

	Public Shared Property DefInstance() As printing
		Get
			' A disposed default is replaced, so callers never get a closed form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New printing()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As printing)
			m_vb6FormDefInstance = Value
		End Set
	End Property

End Class
