Option Strict Off
Option Explicit On
Friend Class frmVehProduct
	Inherits System.Windows.Forms.Form
	Private Shared m_vb6FormDefInstance As frmVehProduct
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
        UTIL.subResizeForm(Me, "frmVehProduct")
    End Sub

	Public Shared Property DefInstance() As frmVehProduct
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmVehProduct
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmVehProduct)
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
		Call subAdd_VehicleProd()
	End Sub
	
	Private Sub cmdAdd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Enter
		
        lblInfo.Text = globarrstrInfoTexts(92)
		
	End Sub
	
	Private Sub cmdDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Click
		Call subDel_VehicleProd()
	End Sub
	
	Private Sub cmdDelete_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Enter
		
        lblInfo.Text = globarrstrInfoTexts(93)
		
	End Sub
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		Me.Hide()
		frmVehMenu.DefInstance.Show()
	End Sub
	
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		
        lblInfo.Text = globarrstrInfoTexts(8)
		
	End Sub
	
	Private Sub frmVehProduct_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

		Me.Text = lblHeader.Text
		
	End Sub
	
	Private Sub frmVehProduct_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        WindowState = System.Windows.Forms.FormWindowState.Maximized
	End Sub
	
	Private Sub frmVehProduct_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed

        lblInfo.Text = globarrstrInfoTexts(8)
		Call subExit_Click_TabVehProd()
		
	End Sub
	
	Private Sub lstProd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstProd.Enter
		
        DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
		
	End Sub
	
	Private Sub tbNewProd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbNewProd.Enter
		
        DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
		
	End Sub
End Class
