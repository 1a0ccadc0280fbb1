' Shows the graph screen, whose controls redraw it through shared routines: picking a law entry or
' a vehicle or trailer pre-pressure entry calls subGraph, and Print runs the continue, update and
' print routines in that order. One shared default instance serves all callers and is rebuilt once
' disposed. The vehicle and trailer pressure controls are enabled only when their highest-number
' counters are nonzero, checked on load and again in setPressureChangeEnabling. The screen mode
' picks the background image and scale factor, and focus handlers show help text from a global
' text array in the info label.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Color
Imports System.Math
Friend Class frmGraph
	Inherits System.Windows.Forms.Form
	
	'Constants --------------------------------------------------------------------
	Private Const Key_Return As Short = 13
    ''' <summary>
    ''' Backing store for DefInstance, shared by every caller that reaches the form through it.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmGraph
    ''' <summary>
    ''' True only while the DefInstance getter is constructing a new form.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As frmGraph
        Get
            ' A closed form is disposed, so a null or disposed instance is replaced with a fresh
            ' form instead of handing back a dead one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmGraph()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmGraph)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' Hide rather than Close leaves the form undisposed, so DefInstance later returns this
        ' same form with its selections intact.
        Me.Hide()
        frmEvaluate.DefInstance.Show()
    End Sub
	
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
        lblInfo.Text = globarrstrInfoTexts(8)
	End Sub
	
	Private Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
		Call subContinue_Click_Graph()
		Call subUpdate_Graph()
		Call subPrintGraph_Click()
	End Sub
	
	Private Sub cmdPrint_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Enter
        lblInfo.Text = globarrstrInfoTexts(66)
	End Sub
	
    Private Sub frmGraph_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Me.Text = lblHeader.Text
    End Sub

    Private Sub frmGraph_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' A zero counter disables the vehicle pressure controls. Load never re-enables them; only
        ' setPressureChangeEnabling does.
        If nHighestNumber = 0 Then
            fraVehicle.Enabled = False
            lblPrePress.Enabled = False
            lstPreNo.Enabled = False
        End If

        If nHighestNum_Tra = 0 Then
            fraTrailer.Enabled = False
            lblPrePressTra.Enabled = False
            lstPreNoTra.Enabled = False
        End If

        ' Mode 0 keeps the designer image at factor 1, mode 1 uses the picGraph800600 image at
        ' 1.25, and mode 2 uses picGraph1024768 at 1.6. Any other value leaves both the image and
        ' fScalefactor as they were.
        Select Case nScreen
            Case 0
                fScalefactor = 1
            Case 1
                picGraph.Image = picGraph800600.Image
                fScalefactor = 1.25
            Case 2
                picGraph.Image = picGraph1024768.Image
                fScalefactor = 1.6
        End Select

        Me.WindowState = FormWindowState.Maximized 'Force form to be maximized

    End Sub


    Private Sub frmGraph_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        lblInfo.Text = globarrstrInfoTexts(8)
        Call subExit_Click_Graph()
    End Sub

    Private Sub lstCorr_Click()
        Call subGraph()
    End Sub

	Private Sub lstLawDem_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstLawDem.SelectedIndexChanged
        ' SelectedIndex is zero-based, so the first entry gives globnLaw 1 and no selection (-1)
        ' gives 0.
        globnLaw = DefInstance.lstLawDem.SelectedIndex + 1
        subGraph()
	End Sub
	
	Private Sub lstLawDem_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstLawDem.Enter
        DefInstance.lblInfo.Text = globarrstrInfoTexts(243)
	End Sub
	
    Private Sub lstPreNo_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstPreNo.SelectedIndexChanged
        Call subGraph()
    End Sub

	Private Sub lstPreNo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstPreNo.Enter
        DefInstance.lblInfo.Text = globarrstrInfoTexts(68)

    End Sub

    Private Sub lstPreNoTra_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstPreNoTra.SelectedIndexChanged
        Call subGraph()
    End Sub

    Private Sub lstPreNoTra_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstPreNoTra.Enter
        DefInstance.lblInfo.Text = globarrstrInfoTexts(68)
    End Sub


    ''' <summary>
    ''' Same counter check as in Load, but this one also re-enables the controls, so it is meant to
    ''' be called after nHighestNumber or nHighestNum_Tra changes while the form exists.
    ''' </summary>
    Public Sub setPressureChangeEnabling()
        If nHighestNumber = 0 Then
            fraVehicle.Enabled = False
            lblPrePress.Enabled = False
            lstPreNo.Enabled = False
        Else
            fraVehicle.Enabled = True
            lblPrePress.Enabled = True
            lstPreNo.Enabled = True
        End If

        If nHighestNum_Tra = 0 Then
            fraTrailer.Enabled = False
            lblPrePressTra.Enabled = False
            lstPreNoTra.Enabled = False
        Else
            fraTrailer.Enabled = True
            lblPrePressTra.Enabled = True
            lstPreNoTra.Enabled = True
        End If

    End Sub

End Class
