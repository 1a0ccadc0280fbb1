' Yes/No prompt for removing a vehicle axle record. cmdYes calls TABLES.subDel_VehAxle_Rec and
' cmdNo calls TABLES.subNo_DelVehAxle, and on Load the form passes itself and its size to
' UTIL.subCntrScrn. DefInstance lazily creates one shared form and replaces it after disposal, and
' its setter lets callers swap or clear it.
Option Strict Off
Option Explicit On
Partial Friend Class frmDelVehAxle
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmDelVehAxle
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As frmDelVehAxle
        Get
            ' A disposed form cannot be shown again, so the getter builds a fresh one rather than
            ' returning the closed instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmDelVehAxle()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmDelVehAxle)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        ' Only an instance created while no default is stored can become the default; later
        ' instances stay separate.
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
        UTIL.subResizeForm(Me, "frmDelVehAxle")
    End Sub
#End Region
#Region "System Constants & Variables"
    Const Key_Return As Short = 13
#End Region
#Region " Class Code"
    Private Sub cmdNo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNo.Click
        TABLES.subNo_DelVehAxle()
    End Sub
    Private Sub cmdYes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYes.Click
        TABLES.subDel_VehAxle_Rec()
    End Sub
    Private Sub frmDelVehAxle_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        UTIL.subCntrScrn(Me, Me.Height, Me.Width)
    End Sub
#End Region
End Class
