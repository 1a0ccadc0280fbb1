' A vehicle-type form that keeps one shared default instance, created on demand by DefInstance or
' taken from the first instance when this is the start-up form. Focusing a button or list shows a
' help text from globarrstrInfoTexts in lblInfo. Continue runs subCont_VehTypeTab_Click, Exit
' hides this form and shows the vehicle menu, and closing runs subExit_Click_TabVehType.
Option Strict Off
Option Explicit On

Friend Class frmTabVehType
	Inherits System.Windows.Forms.Form

    Private Shared m_vb6FormDefInstance As frmTabVehType
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        ' Only an instance made while no default exists can become the default; later instances
        ' leave the shared field alone.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any failure while reading the entry point is swallowed, so the default simply
                ' stays unset.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
        Call UTIL.subResizeForm(Me, "frmTabVehType")
    End Sub

    Public Shared Property DefInstance() As frmTabVehType
        Get
            ' A disposed default, such as one whose form was closed, is replaced by a new
            ' instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag must be True during New so the constructor stores itself as the
                ' default, and is cleared right after.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmTabVehType()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmTabVehType)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub cmdContinue_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Click
        Call subCont_VehTypeTab_Click()
    End Sub

    Private Sub cmdContinue_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdContinue.Enter
        Me.lblInfo.Text = globarrstrInfoTexts(197)
    End Sub

    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' Hiding instead of closing keeps the instance undisposed, so DefInstance later returns
        ' the same form with its state.
        Me.Hide()
        frmVehMenu.DefInstance.Show()
    End Sub

    Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
        Me.lblInfo.Text = globarrstrInfoTexts(8)
    End Sub

    Private Sub frmTabVehType_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Me.Text = Me.lblHeader.Text
    End Sub


    Private Sub frmTabVehType_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed


        Me.lblInfo.Text = globarrstrInfoTexts(8)
        Call subExit_Click_TabVehType()
    End Sub

    Private Sub lstAxleNo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstAxleNo.Enter
        ' This writes to the default instance's label, which is this form only when it is the
        ' default.
        DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
    End Sub

    Private Sub lstProd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstProd.Enter
        DefInstance.lblInfo.Text = globarrstrInfoTexts(79)
    End Sub

    Private Sub frmTabVehType_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub

End Class
