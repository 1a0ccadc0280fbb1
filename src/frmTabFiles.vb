' A maximized form holding the lstRegNo list with delete and exit buttons, kept as one shared
' default instance through DefInstance. Focusing a control puts the matching entry of
' globarrstrInfoTexts into lblInfo. Delete clicks and Timer1 ticks pass work on to subDel_File and
' subTimer1Event_File_Tab. Exit hides this form and shows the menu form, while a real close runs
' subExit_Click_TabFile.
Option Strict Off
Option Explicit On
Partial Friend Class frmTabFiles

    Public Sub New()
        MyBase.New()
        ' Only the first instance becomes the default; later instances leave the stored default in
        ' place.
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
        Call InitializeComponent()
        ' Resizing comes after InitializeComponent because it needs the controls to exist.
        Call UTIL.subResizeForm(Me, "frmTabFiles")

    End Sub
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmTabFiles
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As frmTabFiles
        Get
            ' A closed form is disposed, so after a close the next DefInstance call builds a fresh
            ' form instead of returning the dead one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag tells the constructor to store itself as the default without the
                ' entry-point check.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmTabFiles()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmTabFiles)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Private Sub cmdDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Click
        Call subDel_File()
    End Sub

    Private Sub cmdDelete_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Enter
        lblInfo.Text = globarrstrInfoTexts(93)
    End Sub

    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' Hiding keeps this instance and its state alive, so the Closed handler does not run here.
        Me.Hide()
        frmTabMenu.DefInstance.Show()
    End Sub

    Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
        lblInfo.Text = globarrstrInfoTexts(8)
    End Sub

    Private Sub frmTabFiles_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Me.Text = Me.lblHeader.Text
    End Sub

    Private Sub frmTabFiles_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    End Sub

    Private Sub frmTabFiles_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        lblInfo.Text = globarrstrInfoTexts(8)
        Call subExit_Click_TabFile()
    End Sub

    Private Sub lstRegNo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstRegNo.Enter
        frmTabFiles.DefInstance.lblInfo.Text = globarrstrInfoTexts(16)
    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        '** Timer for Tabellfil **
        Call subTimer1Event_File_Tab()
    End Sub
End Class
