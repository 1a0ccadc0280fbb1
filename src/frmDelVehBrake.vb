' Confirmation dialog for a vehicle brake record: Yes and No each hand control to a TABLES
' routine, and on load the form passes itself and its size to UTIL.subCntrScrn.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmDelVehBrake
	Inherits System.Windows.Forms.Form
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmDelVehBrake
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmDelVehBrake
		Get
			' A new form is built when none exists or the last one was disposed, so reading
			' DefInstance after closing yields a fresh form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmDelVehBrake()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmDelVehBrake)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	Const Key_Return As Short = 13
	
	Private Sub cmdNo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNo.Click
		Call TABLES.subNo_DelVehBrake()
		
	End Sub
	
	Private Sub cmdYes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYes.Click
		Call TABLES.subDel_VehBrake_Rec()
		
	End Sub
	
	
	Private Sub frmDelVehBrake_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' CShort throws an OverflowException if either dimension exceeds 32767.
		Call UTIL.subCntrScrn(Me, CShort(Me.Height), CShort(Me.Width))
	End Sub
End Class
