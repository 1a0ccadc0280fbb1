' Confirmation dialog for deleting a tyre record. The Yes button hands off to
' TABLES.subDel_TyreTra_Record and the No button to TABLES.subNo_deltyretra, so all the delete
' logic sits outside the form. A shared default instance lets callers reach one form through
' DefInstance, which rebuilds it when it is missing or disposed.
Option Strict Off
Option Explicit On
Partial Friend Class frmDelTyreTra
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmDelTyreTra
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As frmDelTyreTra
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag tells New that this construction comes from the getter, so the
                ' constructor stores itself as the default before the getter's own assignment
                ' runs.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmDelTyreTra()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmDelTyreTra)
            m_vb6FormDefInstance = Value
        End Set
    End Property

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
        ' UTIL.subResizeForm gets the form only after InitializeComponent, so the designer's
        ' controls already exist when it runs.
        UTIL.subResizeForm(Me, "frmDelTyreTra")
    End Sub
#End Region
#Region "System Constants & Variables"
#End Region
#Region " Class Code"
    Private Sub cmdNo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNo.Click
        TABLES.subNo_deltyretra()
    End Sub
    Private Sub cmdYes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYes.Click
        TABLES.subDel_TyreTra_Record()
    End Sub
    Private Sub frmDelTyreTra_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        UTIL.subCntrScrn(Me, Me.Height, Me.Width)
    End Sub
#End Region
End Class
