Friend Class frmEvaluate
    Inherits System.Windows.Forms.Form
    Const Key_Return As Short = 13s
    Dim clickon_lstAdjPress As Short

    Public Sub New()
        MyBase.New()
        ' A new instance becomes the default only if none exists. That happens when the
        ' DefInstance getter builds it, or when this form is the start-up form. Any exception from
        ' the entry-point check is swallowed so construction goes on.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Call subResizeForm(CType(Me, System.Windows.Forms.Form), "frmEvaluate")
        ' This runs after subResizeForm so the list takes the label's height as it stands after
        ' that call.
        lstAdjPress.Height = lblAdjustPress.Height
    End Sub
    Private Shared m_vb6FormDefInstance As frmEvaluate
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As frmEvaluate
        Get
            ' A closed, disposed form is replaced by a fresh one on the next access, so callers
            ' must not keep an old reference.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmEvaluate()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmEvaluate)
            m_vb6FormDefInstance = Value
        End Set
    End Property


    Private Sub cmdChange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdChange.Click

        Call subChangeClick()

        '*    Accessible via frmEvaluate.cmdChange_Click  in  "CHANGE.BAS"
        If nDirection = -3 Then
            '*    Represents ChangeDirection so frmEvaluate.Hide  must be executed  *
            '*    immediately after Sub cmdChange_Click  is terminated.            *
            Exit Sub
        End If

        '-- Hide the  frmEvaluate  form
        Me.Hide()

    End Sub

    Private Sub cmdChange_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdChange.Enter
        lblInfo.Text = globarrstrInfoTexts(100)
    End Sub 'cmdChange_GotFocus

    Private Sub cmdContinue_Click()
        '*    The Sub is now disabled.    *
        '-- Display some instructions to the user
        lblInfo.Text = globarrstrInfoTexts(19)
    End Sub 'cmdContinue_Click

    Private Sub cmdContinue_GotFocus()
        '-- Display some instructions to the user
        lblInfo.Text = globarrstrInfoTexts(19)
    End Sub 'cmdContinue_GotFocus

    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click

        '-- Hide the  frmEvaluate  form
        Me.Hide()

        '-- Show the  frmBromSta  form
        frmBromSta.DefInstance.Show()

    End Sub 'cmdExit_Click

    Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
        '-- Display some instructions to the user
        lblInfo.Text = globarrstrInfoTexts(8)
    End Sub 'cmdExit_GotFocus

    Private Sub cmdFetch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFetch.Click

        Call subFetchClick()

    End Sub 'cmdFetch_Click

    Private Sub cmdFetch_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFetch.Enter

        lblInfo.Text = globarrstrInfoTexts(110)

    End Sub 'cmdFetch_GotFocus

    Private Sub cmdGraf_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGraf.Click

        Call subGraphClick()

    End Sub 'cmdGraf_Click

    Private Sub cmdGraf_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGraf.Enter

        '-- Display some instructions to the user
        lblInfo.Text = globarrstrInfoTexts(67)

    End Sub 'cmdGraf_GotFocus

    Private Sub cmdPrint_Click()
        '*    The Sub is now disabled.    *
    End Sub 'cmdPrint_Click

    Private Sub cmdPrint_GotFocus()
        lblInfo.Text = globarrstrInfoTexts(66)
    End Sub

    Private Sub frmEvaluate_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Call subAlignForm(CType(Me, System.Windows.Forms.Form))

        '-- The title bar of the frmEvaluate form displays the same
        '-- text as the lblHeader.
        Me.Text = lblHeader.Text

        ' The graph needs results for only one of vehicle or trailer. This handler only ever
        ' enables it.
        If (nHighestNumber > 0) Or (nHighestNum_Tra > 0) Then
            '-- If Highest number has been established for either the
            '-- vehicle's or trailer's PrePresses, enable CmdGraf
            cmdGraf.Enabled = True
        End If

        ' Or clears the message when either count is zero, even if the other is positive.
        If (nHighestNumber = 0) Or (nHighestNum_Tra = 0) Then
            '-- If Highest number has NOT been established for either the
            '-- vehicle's or trailer's PrePresses, clear the contents of the lblMessage1
            lblMessage1.Text = ""
        End If

        ' The adjustment list needs results for both vehicle and trailer.
        If (nHighestNumber > 0) And (nHighestNum_Tra > 0) Then
            lstAdjPress.Enabled = True

            '-- Assign default ForeColor for the Labels
            '-- lblPow300, lblPow200 and lblPow100
            frmEvaluate.DefInstance.lblPow100.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)  '-- Black...
            ' OLE colours are BGR, so &HFF0000 is blue. &H80000008 is a system colour, not a fixed
            ' black.
            frmEvaluate.DefInstance.lblPow200.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            '-- Blue...
            frmEvaluate.DefInstance.lblPow300.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)  '-- Black...

        End If

        lstAdjPress_SelectedIndexChanged(lstAdjPress, New System.EventArgs())

    End Sub 'frmEvaluate_Activated

    Private Sub frmEvaluate_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        '-- Show the form full screen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

        clickon_lstAdjPress = 0
    End Sub 'frmEvaluate_Load

    ''' <summary>
    ''' Closing the form goes through the Exit path, so the main screen is shown again.
    ''' </summary>
    Private Sub frmEvaluate_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        Call cmdExit_Click(cmdExit, New System.EventArgs())
    End Sub

    Private Sub lstAdjPress_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstAdjPress.SelectedIndexChanged

        ' Selection changes act only while the list has focus (Enter sets the flag to -1; Load and
        ' Leave set it to 0). The call from Activated and any change made in code while the list
        ' lacks focus do nothing.
        If clickon_lstAdjPress = -1 Then

            ' Reset both vehicle and trailer values first, so text other than "100", "200" or
            ' "300" leaves them at zero rather than holding the previous step's values.
            globnPrePress = 0
            globnPrePressIndex = 0
            '-- Initially set the values of nPrePressTra and  globnPrePressIndexTra
            '-- to zero('0'). Later if necessary these values will be changed.
            globnPrePressTra = 0
            globnPrePressIndexTra = 0
            '-- By executing Sub  "subUpdate_lblMessage1_etc"  any
            '-- previous message is cleared from  lblMessage1
            Call subUpdate_lblMessage1_etc()

            ' Trim lets padded item text still match; the first argument (0, 1, 2) is paired with
            ' 100, 200 and 300 kPa.
            Select Case Trim(lstAdjPress.Text)

                Case "100"

                    '-- Accessible via frmEvaluate.lstAdjPress_Click  in  "EVALUATE.BAS"
                    Call subSeek_PrePress_kPa(0, 100)

                    lblMessage1.Text = Msg_Eval

                Case "200"

                    '-- Accessible via frmEvaluate.lstAdjPress_Click  in  "EVALUATE.BAS"
                    Call subSeek_PrePress_kPa(1, 200)

                    lblMessage1.Text = Msg_Eval

                Case "300"

                    '-- Accessible via frmEvaluate.lstAdjPress_Click  in  "EVALUATE.BAS"
                    Call subSeek_PrePress_kPa(2, 300)

                    lblMessage1.Text = Msg_Eval

            End Select

        End If

    End Sub

    Private Sub lstAdjPress_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstAdjPress.Enter

        frmEvaluate.DefInstance.lblInfo.Text = globarrstrInfoTexts(151)
        ' This arms the flag tested in lstAdjPress_SelectedIndexChanged.
        clickon_lstAdjPress = -1

    End Sub 'lstAdjPress_GotFocus

    Private Sub lstAdjPress_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstAdjPress.Leave
        clickon_lstAdjPress = 0
    End Sub 'lstAdjPress_LostFocus

    Private Sub lstTrail_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstTrail.Enter

        ' The trailer list is display-only. Entering it disables it and clears any selection, and
        ' Leave re-enables it.
        frmEvaluate.DefInstance.lstTrail.Enabled = False
        frmEvaluate.DefInstance.lstTrail.SelectedIndex = -1

    End Sub

    Private Sub lstTrail_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstTrail.Leave

        frmEvaluate.DefInstance.lstTrail.Enabled = True

    End Sub
End Class
