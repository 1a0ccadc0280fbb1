<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBrakeAxle
#Region "Windows Form Designer generated code "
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
	Public WithEvents lblDriver As System.Windows.Forms.Label
	Public WithEvents fraDriver As System.Windows.Forms.GroupBox
	Public WithEvents lblChosType As System.Windows.Forms.Label
	Public WithEvents frChType As System.Windows.Forms.GroupBox
	Public WithEvents lblNo As System.Windows.Forms.Label
	Public WithEvents frAxelNo As System.Windows.Forms.GroupBox
	Public WithEvents lstRadie As System.Windows.Forms.ListBox
	Public WithEvents lstDiam As System.Windows.Forms.ListBox
	Public WithEvents lblRadie As System.Windows.Forms.Label
	Public WithEvents lblDiam As System.Windows.Forms.Label
	Public WithEvents frTyre As System.Windows.Forms.GroupBox
	Public WithEvents lstBrDiam As System.Windows.Forms.ListBox
	Public WithEvents lstLever As System.Windows.Forms.ListBox
	Public WithEvents lstCyl As System.Windows.Forms.ListBox
	Public WithEvents lstAxle As System.Windows.Forms.ListBox
	Public WithEvents lstType As System.Windows.Forms.ListBox
	Public WithEvents lblBrDiam As System.Windows.Forms.Label
	Public WithEvents lblLever As System.Windows.Forms.Label
	Public WithEvents lblType As System.Windows.Forms.Label
	Public WithEvents lblAxle As System.Windows.Forms.Label
	Public WithEvents lblBrake As System.Windows.Forms.Label
	Public WithEvents frBrake As System.Windows.Forms.GroupBox
	Public WithEvents lblMessage1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents cmdContinue As System.Windows.Forms.Button
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.fraDriver = New System.Windows.Forms.GroupBox()
        Me.lblDriver = New System.Windows.Forms.Label()
        Me.frChType = New System.Windows.Forms.GroupBox()
        Me.lblChosType = New System.Windows.Forms.Label()
        Me.frAxelNo = New System.Windows.Forms.GroupBox()
        Me.lblNo = New System.Windows.Forms.Label()
        Me.frTyre = New System.Windows.Forms.GroupBox()
        Me.lstRadie = New System.Windows.Forms.ListBox()
        Me.lblRadie = New System.Windows.Forms.Label()
        Me.lblDiam = New System.Windows.Forms.Label()
        Me.lstDiam = New System.Windows.Forms.ListBox()
        Me.frBrake = New System.Windows.Forms.GroupBox()
        Me.lstBrDiam = New System.Windows.Forms.ListBox()
        Me.lblBrDiam = New System.Windows.Forms.Label()
        Me.lblLever = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblAxle = New System.Windows.Forms.Label()
        Me.lblBrake = New System.Windows.Forms.Label()
        Me.lstLever = New System.Windows.Forms.ListBox()
        Me.lstCyl = New System.Windows.Forms.ListBox()
        Me.lstAxle = New System.Windows.Forms.ListBox()
        Me.lstType = New System.Windows.Forms.ListBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.lblMessage1 = New System.Windows.Forms.Label()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cmdContinue = New System.Windows.Forms.Button()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.fraDriver.SuspendLayout()
        Me.frChType.SuspendLayout()
        Me.frAxelNo.SuspendLayout()
        Me.frTyre.SuspendLayout()
        Me.frBrake.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraDriver
        '
        Me.fraDriver.BackColor = System.Drawing.SystemColors.Control
        Me.fraDriver.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblDriver})
        Me.fraDriver.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDriver.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraDriver.Location = New System.Drawing.Point(284, 75)
        Me.fraDriver.Name = "fraDriver"
        Me.fraDriver.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDriver.Size = New System.Drawing.Size(153, 64)
        Me.fraDriver.TabIndex = 30
        Me.fraDriver.TabStop = False
        Me.fraDriver.Text = "fraDriver"
        '
        'lblDriver
        '
        Me.lblDriver.BackColor = System.Drawing.SystemColors.Window
        Me.lblDriver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDriver.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDriver.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDriver.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDriver.Location = New System.Drawing.Point(34, 32)
        Me.lblDriver.Name = "lblDriver"
        Me.lblDriver.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDriver.Size = New System.Drawing.Size(87, 22)
        Me.lblDriver.TabIndex = 31
        Me.lblDriver.Text = "lblDriver"
        Me.lblDriver.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frChType
        '
        Me.frChType.BackColor = System.Drawing.SystemColors.Control
        Me.frChType.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblChosType})
        Me.frChType.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frChType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frChType.Location = New System.Drawing.Point(440, 75)
        Me.frChType.Name = "frChType"
        Me.frChType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frChType.Size = New System.Drawing.Size(101, 64)
        Me.frChType.TabIndex = 17
        Me.frChType.TabStop = False
        Me.frChType.Text = "frChType"
        '
        'lblChosType
        '
        Me.lblChosType.BackColor = System.Drawing.SystemColors.Window
        Me.lblChosType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblChosType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChosType.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChosType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChosType.Location = New System.Drawing.Point(5, 32)
        Me.lblChosType.Name = "lblChosType"
        Me.lblChosType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChosType.Size = New System.Drawing.Size(93, 22)
        Me.lblChosType.TabIndex = 18
        Me.lblChosType.Text = "lblChosType"
        Me.lblChosType.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frAxelNo
        '
        Me.frAxelNo.BackColor = System.Drawing.SystemColors.Control
        Me.frAxelNo.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblNo})
        Me.frAxelNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frAxelNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frAxelNo.Location = New System.Drawing.Point(547, 75)
        Me.frAxelNo.Name = "frAxelNo"
        Me.frAxelNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frAxelNo.Size = New System.Drawing.Size(80, 64)
        Me.frAxelNo.TabIndex = 28
        Me.frAxelNo.TabStop = False
        Me.frAxelNo.Text = "frAxelNo"
        '
        'lblNo
        '
        Me.lblNo.BackColor = System.Drawing.SystemColors.Window
        Me.lblNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo.Location = New System.Drawing.Point(24, 32)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo.Size = New System.Drawing.Size(33, 22)
        Me.lblNo.TabIndex = 20
        Me.lblNo.Text = "lblNo"
        Me.lblNo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frTyre
        '
        Me.frTyre.BackColor = System.Drawing.SystemColors.Control
        Me.frTyre.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstRadie, Me.lblRadie, Me.lblDiam, Me.lstDiam})
        Me.frTyre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frTyre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frTyre.Location = New System.Drawing.Point(8, 280)
        Me.frTyre.Name = "frTyre"
        Me.frTyre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frTyre.Size = New System.Drawing.Size(337, 129)
        Me.frTyre.TabIndex = 22
        Me.frTyre.TabStop = False
        Me.frTyre.Text = "frTyre"
        '
        'lstRadie
        '
        Me.lstRadie.BackColor = System.Drawing.SystemColors.Window
        Me.lstRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstRadie.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstRadie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRadie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstRadie.ItemHeight = 14
        Me.lstRadie.Location = New System.Drawing.Point(155, 49)
        Me.lstRadie.Name = "lstRadie"
        Me.lstRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstRadie.Size = New System.Drawing.Size(152, 58)
        Me.lstRadie.TabIndex = 1
        '
        'lblRadie
        '
        Me.lblRadie.BackColor = System.Drawing.SystemColors.Window
        Me.lblRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRadie.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRadie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRadie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRadie.Location = New System.Drawing.Point(155, 25)
        Me.lblRadie.Name = "lblRadie"
        Me.lblRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRadie.Size = New System.Drawing.Size(152, 25)
        Me.lblRadie.TabIndex = 25
        Me.lblRadie.Text = "lblRadie"
        '
        'lblDiam
        '
        Me.lblDiam.BackColor = System.Drawing.SystemColors.Window
        Me.lblDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDiam.Location = New System.Drawing.Point(10, 25)
        Me.lblDiam.Name = "lblDiam"
        Me.lblDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDiam.Size = New System.Drawing.Size(146, 25)
        Me.lblDiam.TabIndex = 24
        Me.lblDiam.Text = "lblDiam"
        '
        'lstDiam
        '
        Me.lstDiam.BackColor = System.Drawing.SystemColors.Window
        Me.lstDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstDiam.ItemHeight = 14
        Me.lstDiam.Location = New System.Drawing.Point(10, 49)
        Me.lstDiam.Name = "lstDiam"
        Me.lstDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstDiam.Size = New System.Drawing.Size(187, 58)
        Me.lstDiam.TabIndex = 23
        Me.lstDiam.TabStop = False
        '
        'frBrake
        '
        Me.frBrake.BackColor = System.Drawing.SystemColors.Control
        Me.frBrake.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstBrDiam, Me.lstLever, Me.lblBrDiam, Me.lblLever, Me.lblType, Me.lblAxle, Me.lblBrake, Me.lstCyl, Me.lstAxle, Me.lstType})
        Me.frBrake.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frBrake.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frBrake.Location = New System.Drawing.Point(8, 144)
        Me.frBrake.Name = "frBrake"
        Me.frBrake.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frBrake.Size = New System.Drawing.Size(620, 129)
        Me.frBrake.TabIndex = 21
        Me.frBrake.TabStop = False
        Me.frBrake.Text = "frBrake"
        '
        'lstBrDiam
        '
        Me.lstBrDiam.BackColor = System.Drawing.SystemColors.Window
        Me.lstBrDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstBrDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstBrDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBrDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstBrDiam.ItemHeight = 14
        Me.lstBrDiam.Location = New System.Drawing.Point(560, 47)
        Me.lstBrDiam.Name = "lstBrDiam"
        Me.lstBrDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstBrDiam.Size = New System.Drawing.Size(55, 72)
        Me.lstBrDiam.TabIndex = 0
        '
        'lblBrDiam
        '
        Me.lblBrDiam.BackColor = System.Drawing.SystemColors.Window
        Me.lblBrDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBrDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBrDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblBrDiam.Location = New System.Drawing.Point(560, 23)
        Me.lblBrDiam.Name = "lblBrDiam"
        Me.lblBrDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBrDiam.Size = New System.Drawing.Size(55, 25)
        Me.lblBrDiam.TabIndex = 13
        Me.lblBrDiam.Text = "lblBrDiam"
        '
        'lblLever
        '
        Me.lblLever.BackColor = System.Drawing.SystemColors.Window
        Me.lblLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLever.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLever.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLever.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLever.Location = New System.Drawing.Point(501, 23)
        Me.lblLever.Name = "lblLever"
        Me.lblLever.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLever.Size = New System.Drawing.Size(60, 25)
        Me.lblLever.TabIndex = 27
        Me.lblLever.Text = "lblLever"
        '
        'lblType
        '
        Me.lblType.BackColor = System.Drawing.SystemColors.Window
        Me.lblType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblType.Location = New System.Drawing.Point(7, 23)
        Me.lblType.Name = "lblType"
        Me.lblType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblType.Size = New System.Drawing.Size(93, 25)
        Me.lblType.TabIndex = 10
        Me.lblType.Text = "lblType"
        '
        'lblAxle
        '
        Me.lblAxle.BackColor = System.Drawing.SystemColors.Window
        Me.lblAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAxle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAxle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAxle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblAxle.Location = New System.Drawing.Point(99, 23)
        Me.lblAxle.Name = "lblAxle"
        Me.lblAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAxle.Size = New System.Drawing.Size(345, 25)
        Me.lblAxle.TabIndex = 11
        Me.lblAxle.Text = "lblAxle"
        '
        'lblBrake
        '
        Me.lblBrake.BackColor = System.Drawing.SystemColors.Window
        Me.lblBrake.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBrake.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBrake.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrake.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblBrake.Location = New System.Drawing.Point(443, 23)
        Me.lblBrake.Name = "lblBrake"
        Me.lblBrake.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBrake.Size = New System.Drawing.Size(59, 25)
        Me.lblBrake.TabIndex = 12
        Me.lblBrake.Text = "lblBrake"
        '
        'lstLever
        '
        Me.lstLever.BackColor = System.Drawing.SystemColors.Window
        Me.lstLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstLever.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstLever.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstLever.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstLever.ItemHeight = 14
        Me.lstLever.Location = New System.Drawing.Point(501, 47)
        Me.lstLever.Name = "lstLever"
        Me.lstLever.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstLever.Size = New System.Drawing.Size(87, 72)
        Me.lstLever.TabIndex = 26
        '
        'lstCyl
        '
        Me.lstCyl.BackColor = System.Drawing.SystemColors.Window
        Me.lstCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstCyl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstCyl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCyl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstCyl.ItemHeight = 14
        Me.lstCyl.Location = New System.Drawing.Point(443, 47)
        Me.lstCyl.Name = "lstCyl"
        Me.lstCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstCyl.Size = New System.Drawing.Size(93, 72)
        Me.lstCyl.TabIndex = 6
        Me.lstCyl.TabStop = False
        '
        'lstAxle
        '
        Me.lstAxle.BackColor = System.Drawing.SystemColors.Window
        Me.lstAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstAxle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstAxle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstAxle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstAxle.ItemHeight = 14
        Me.lstAxle.Location = New System.Drawing.Point(99, 47)
        Me.lstAxle.Name = "lstAxle"
        Me.lstAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstAxle.Size = New System.Drawing.Size(372, 72)
        Me.lstAxle.TabIndex = 8
        Me.lstAxle.TabStop = False
        '
        'lstType
        '
        Me.lstType.BackColor = System.Drawing.SystemColors.Window
        Me.lstType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstType.ItemHeight = 14
        Me.lstType.Location = New System.Drawing.Point(7, 47)
        Me.lstType.Name = "lstType"
        Me.lstType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstType.Size = New System.Drawing.Size(149, 72)
        Me.lstType.TabIndex = 9
        Me.lstType.TabStop = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblMessage1})
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame1.Location = New System.Drawing.Point(8, 75)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(270, 64)
        Me.Frame1.TabIndex = 16
        Me.Frame1.TabStop = False
        '
        'lblMessage1
        '
        Me.lblMessage1.BackColor = System.Drawing.SystemColors.Control
        Me.lblMessage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMessage1.Location = New System.Drawing.Point(8, 16)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage1.Size = New System.Drawing.Size(247, 39)
        Me.lblMessage1.TabIndex = 19
        Me.lblMessage1.Text = "lblMessage1"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(496, 376)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(129, 41)
        Me.cmdExit.TabIndex = 3
        Me.cmdExit.Text = "cmdExit"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'cmdContinue
        '
        Me.cmdContinue.BackColor = System.Drawing.SystemColors.Control
        Me.cmdContinue.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdContinue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdContinue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdContinue.Location = New System.Drawing.Point(496, 328)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdContinue.Size = New System.Drawing.Size(129, 43)
        Me.cmdContinue.TabIndex = 2
        Me.cmdContinue.Text = "cmdContinue"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo.Location = New System.Drawing.Point(16, 425)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(605, 27)
        Me.lblInfo.TabIndex = 7
        Me.lblInfo.Text = "lblInfo"
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(14, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(607, 51)
        Me.lblHeader.TabIndex = 4
        Me.lblHeader.Text = "lblHeader"
        '
        'frmBrakeAxle
        '
        Me.AcceptButton = Me.cmdContinue
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(630, 432)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.fraDriver, Me.frChType, Me.frAxelNo, Me.frTyre, Me.frBrake, Me.Frame1, Me.cmdExit, Me.cmdContinue, Me.lblInfo, Me.lblHeader})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(14, 60)
        Me.Name = "frmBrakeAxle"
        Me.fraDriver.ResumeLayout(False)
        Me.frChType.ResumeLayout(False)
        Me.frAxelNo.ResumeLayout(False)
        Me.frTyre.ResumeLayout(False)
        Me.frBrake.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
