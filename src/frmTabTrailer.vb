' A form for a trailer table that sends its add, delete, timer and close events to routines in
' TABLES, and opens maximized. The Upgrade Support region keeps one shared default instance that
' other code reaches through DefInstance and that is built lazily. Entering a button or field puts
' a help text from GLOBALS_Renamed.globarrstrInfoTexts into lblInfo. Exit hides this form and
' shows the default menu form.
Option Strict Off
Option Explicit On
Partial Friend Class frmTabTrailer
#Region "Upgrade Support "
	''' <summary>
	''' Shared default instance returned by DefInstance; Nothing until the first one is built or
	''' assigned.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmTabTrailer
	''' <summary>
	''' True only while the DefInstance getter runs its own constructor call, so New knows to
	''' register itself.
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
        ' Runs after InitializeComponent because the resize needs the designer's controls to
        ' exist.
        UTIL.subResizeForm(Me, "frmTabTrailer")
    End Sub
	Public Shared Property DefInstance() As frmTabTrailer
		Get
			' A disposed default counts as missing, so access after the form is closed builds a
			' fresh form instead of returning the dead one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmTabTrailer()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
		
		Call TABLES.subAdd_Trailer()
		
	End Sub
	
	Private Sub cmdAdd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Enter
		
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(92)
		
	End Sub
	
	Private Sub cmdDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Click
		
		Call TABLES.subDel_Trailer()
		
	End Sub
	
	Private Sub cmdDelete_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Enter
		
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(93)
		
	End Sub
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		
		' Hide keeps the instance alive for DefInstance and does not raise Closed, so
		' subExit_Click_TabTrail is not called on this path.
		Me.Hide()
		
		frmTabMenu.DefInstance.Show()
		
	End Sub
	
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(8)
		
	End Sub
	
	Private Sub frmTabTrailer_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		
        ' The caption is copied from lblHeader on every activation, so it follows any change to
        ' the header label.
        Me.Text = Me.lblHeader.Text
		
    End Sub
	
	Private Sub frmTabTrailer_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		
		lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(8)
		
		' The TABLES exit routine runs only when the form is really closed.
		Call TABLES.subExit_Click_TabTrail()
		
	End Sub
	
	Private Sub lst450_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lst450.Enter
		
		' This and the field handlers below write to the default instance's label, which is this
		' form only when it is the default.
		DefInstance.lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(79)
		
	End Sub
	
	Private Sub tb100_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb100.Enter
		
		DefInstance.lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(79)
		
	End Sub
	
	Private Sub tb200_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb200.Enter
		
		DefInstance.lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(79)
		
	End Sub
	
	Private Sub tb300_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb300.Enter
		
		DefInstance.lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(79)
		
	End Sub
	
	Private Sub tb450_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb450.Enter
		
		DefInstance.lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(79)
		
	End Sub
	
	Private Sub tbCyl_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCyl.Enter
		
		DefInstance.lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(79)
		
	End Sub
	
	Private Sub tbDiam_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbDiam.Enter
		
		DefInstance.lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(79)
		
	End Sub
	
	Private Sub tbLever_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbLever.Enter
		
		DefInstance.lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(79)
		
	End Sub
	
	Private Sub tbProd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbProd.Enter
		
		DefInstance.lblInfo.Text = GLOBALS_Renamed.globarrstrInfoTexts(79)
		
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		
		' Each tick hands its work to TABLES; the interval and enabling are set outside this file.
		Call TABLES.subTimer1Event_Tra_Tab()
		
	End Sub
	
    Private Sub frmTabTrailer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is maximized on load, after the constructor's resize.
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
