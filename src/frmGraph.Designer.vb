<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraph
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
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
		'Add any initialization after the InitializeComponent() call
        Call UTIL.subResizeForm(Me, "frmGraph")
    End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents picGraph1024768 As System.Windows.Forms.PictureBox
	Public WithEvents picGraph800600 As System.Windows.Forms.PictureBox
	Public WithEvents lstLawDem As System.Windows.Forms.ListBox
	Public WithEvents fraCorr As System.Windows.Forms.GroupBox
	Public WithEvents lstPreNoTra As System.Windows.Forms.ListBox
	Public WithEvents lblPrePressTra As System.Windows.Forms.Label
	Public WithEvents fraTrailer As System.Windows.Forms.GroupBox
	Public WithEvents lstPreNo As System.Windows.Forms.ListBox
	Public WithEvents lblPrePress As System.Windows.Forms.Label
	Public WithEvents fraVehicle As System.Windows.Forms.GroupBox
	Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Public WithEvents picGraph As System.Windows.Forms.PictureBox
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
	Public WithEvents Panel1 As System.Windows.Forms.Panel
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmGraph))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.picGraph1024768 = New System.Windows.Forms.PictureBox()
        Me.picGraph800600 = New System.Windows.Forms.PictureBox()
        Me.fraCorr = New System.Windows.Forms.GroupBox()
        Me.lstLawDem = New System.Windows.Forms.ListBox()
        Me.fraTrailer = New System.Windows.Forms.GroupBox()
        Me.lstPreNoTra = New System.Windows.Forms.ListBox()
        Me.lblPrePressTra = New System.Windows.Forms.Label()
        Me.fraVehicle = New System.Windows.Forms.GroupBox()
        Me.lstPreNo = New System.Windows.Forms.ListBox()
        Me.lblPrePress = New System.Windows.Forms.Label()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.picGraph = New System.Windows.Forms.PictureBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.fraCorr.SuspendLayout()
        Me.fraTrailer.SuspendLayout()
        Me.fraVehicle.SuspendLayout()
        Me.SuspendLayout()
        '
        'picGraph1024768
        '
        Me.picGraph1024768.BackColor = System.Drawing.SystemColors.Window
        Me.picGraph1024768.Cursor = System.Windows.Forms.Cursors.Default
        Me.picGraph1024768.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picGraph1024768.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picGraph1024768.Image = CType(resources.GetObject("picGraph1024768.Image"), System.Drawing.Bitmap)
        Me.picGraph1024768.Location = New System.Drawing.Point(64, 56)
        Me.picGraph1024768.Name = "picGraph1024768"
        Me.picGraph1024768.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picGraph1024768.Size = New System.Drawing.Size(382, 305)
        Me.picGraph1024768.TabIndex = 14
        Me.picGraph1024768.TabStop = False
        Me.picGraph1024768.Visible = False
        '
        'picGraph800600
        '
        Me.picGraph800600.BackColor = System.Drawing.SystemColors.Window
        Me.picGraph800600.Cursor = System.Windows.Forms.Cursors.Default
        Me.picGraph800600.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picGraph800600.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picGraph800600.Image = CType(resources.GetObject("picGraph800600.Image"), System.Drawing.Bitmap)
        Me.picGraph800600.Location = New System.Drawing.Point(48, 56)
        Me.picGraph800600.Name = "picGraph800600"
        Me.picGraph800600.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picGraph800600.Size = New System.Drawing.Size(382, 305)
        Me.picGraph800600.TabIndex = 13
        Me.picGraph800600.TabStop = False
        Me.picGraph800600.Visible = False
        '
        'fraCorr
        '
        Me.fraCorr.BackColor = System.Drawing.SystemColors.Control
        Me.fraCorr.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstLawDem})
        Me.fraCorr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCorr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraCorr.Location = New System.Drawing.Point(22, 368)
        Me.fraCorr.Name = "fraCorr"
        Me.fraCorr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCorr.Size = New System.Drawing.Size(390, 64)
        Me.fraCorr.TabIndex = 9
        Me.fraCorr.TabStop = False
        Me.fraCorr.Text = "fraCorr"
        '
        'lstLawDem
        '
        Me.lstLawDem.BackColor = System.Drawing.SystemColors.Window
        Me.lstLawDem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstLawDem.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstLawDem.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstLawDem.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstLawDem.ItemHeight = 14
        Me.lstLawDem.Location = New System.Drawing.Point(10, 17)
        Me.lstLawDem.Name = "lstLawDem"
        Me.lstLawDem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstLawDem.Size = New System.Drawing.Size(366, 30)
        Me.lstLawDem.TabIndex = 4
        '
        'fraTrailer
        '
        Me.fraTrailer.BackColor = System.Drawing.SystemColors.Control
        Me.fraTrailer.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstPreNoTra, Me.lblPrePressTra})
        Me.fraTrailer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTrailer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraTrailer.Location = New System.Drawing.Point(416, 161)
        Me.fraTrailer.Name = "fraTrailer"
        Me.fraTrailer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTrailer.Size = New System.Drawing.Size(209, 90)
        Me.fraTrailer.TabIndex = 7
        Me.fraTrailer.TabStop = False
        Me.fraTrailer.Text = "fraTrailer"
        '
        'lstPreNoTra
        '
        Me.lstPreNoTra.BackColor = System.Drawing.SystemColors.Window
        Me.lstPreNoTra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstPreNoTra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstPreNoTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPreNoTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstPreNoTra.ItemHeight = 14
        Me.lstPreNoTra.Location = New System.Drawing.Point(154, 15)
        Me.lstPreNoTra.Name = "lstPreNoTra"
        Me.lstPreNoTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstPreNoTra.Size = New System.Drawing.Size(47, 58)
        Me.lstPreNoTra.TabIndex = 1
        '
        'lblPrePressTra
        '
        Me.lblPrePressTra.BackColor = System.Drawing.SystemColors.Control
        Me.lblPrePressTra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrePressTra.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrePressTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPrePressTra.Location = New System.Drawing.Point(8, 30)
        Me.lblPrePressTra.Name = "lblPrePressTra"
        Me.lblPrePressTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrePressTra.Size = New System.Drawing.Size(135, 20)
        Me.lblPrePressTra.TabIndex = 10
        Me.lblPrePressTra.Text = "lblPrePressTra"
        '
        'fraVehicle
        '
        Me.fraVehicle.BackColor = System.Drawing.SystemColors.Control
        Me.fraVehicle.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstPreNo, Me.lblPrePress})
        Me.fraVehicle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraVehicle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraVehicle.Location = New System.Drawing.Point(416, 51)
        Me.fraVehicle.Name = "fraVehicle"
        Me.fraVehicle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraVehicle.Size = New System.Drawing.Size(209, 90)
        Me.fraVehicle.TabIndex = 11
        Me.fraVehicle.TabStop = False
        Me.fraVehicle.Text = "fraVehicle"
        '
        'lstPreNo
        '
        Me.lstPreNo.BackColor = System.Drawing.SystemColors.Window
        Me.lstPreNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstPreNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstPreNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPreNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstPreNo.ItemHeight = 14
        Me.lstPreNo.Location = New System.Drawing.Point(155, 16)
        Me.lstPreNo.Name = "lstPreNo"
        Me.lstPreNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstPreNo.Size = New System.Drawing.Size(47, 58)
        Me.lstPreNo.TabIndex = 0
        '
        'lblPrePress
        '
        Me.lblPrePress.BackColor = System.Drawing.SystemColors.Control
        Me.lblPrePress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrePress.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrePress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPrePress.Location = New System.Drawing.Point(8, 30)
        Me.lblPrePress.Name = "lblPrePress"
        Me.lblPrePress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrePress.Size = New System.Drawing.Size(136, 20)
        Me.lblPrePress.TabIndex = 12
        Me.lblPrePress.Text = "lblPrePress"
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.Location = New System.Drawing.Point(472, 344)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrint.Size = New System.Drawing.Size(138, 41)
        Me.cmdPrint.TabIndex = 2
        Me.cmdPrint.Text = "cmdPrint"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(472, 392)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(138, 41)
        Me.cmdExit.TabIndex = 3
        Me.cmdExit.Text = "cmdExit"
        '
        'picGraph
        '
        Me.picGraph.BackColor = System.Drawing.Color.White
        Me.picGraph.Cursor = System.Windows.Forms.Cursors.Default
        Me.picGraph.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picGraph.ForeColor = System.Drawing.Color.Cyan
        Me.picGraph.Image = CType(resources.GetObject("picGraph.Image"), System.Drawing.Bitmap)
        Me.picGraph.Location = New System.Drawing.Point(27, 56)
        Me.picGraph.Name = "picGraph"
        Me.picGraph.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picGraph.Size = New System.Drawing.Size(382, 321)
        Me.picGraph.TabIndex = 6
        Me.picGraph.TabStop = False
        Me.picGraph.Visible = False
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(14, 440)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(587, 25)
        Me.lblInfo.TabIndex = 8
        Me.lblInfo.Text = "lblInfo"
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(14, 7)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(591, 34)
        Me.lblHeader.TabIndex = 5
        Me.lblHeader.Text = "lblHeader"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(27, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(382, 321)
        Me.Panel1.TabIndex = 15
        '
        'frmGraph
        '
        Me.AcceptButton = Me.cmdExit
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(630, 485)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.picGraph, Me.picGraph800600, Me.picGraph1024768, Me.fraCorr, Me.Panel1, Me.fraTrailer, Me.fraVehicle, Me.cmdPrint, Me.cmdExit, Me.lblInfo, Me.lblHeader})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(7, 26)
        Me.MinimizeBox = False
        Me.Name = "frmGraph"
        Me.fraCorr.ResumeLayout(False)
        Me.fraTrailer.ResumeLayout(False)
        Me.fraVehicle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
