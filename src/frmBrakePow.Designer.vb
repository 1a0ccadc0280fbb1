Partial Class frmBrakePow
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
Public WithEvents lblChosType As System.Windows.Forms.Label
Public WithEvents frChType As System.Windows.Forms.GroupBox
Public WithEvents lblDriver As System.Windows.Forms.Label
Public WithEvents fraDriver As System.Windows.Forms.GroupBox
Public WithEvents cmdExit As System.Windows.Forms.Button
Public WithEvents cmdLaw As System.Windows.Forms.Button
Public WithEvents Timer1 As System.Windows.Forms.Timer
Public WithEvents cmdChange As System.Windows.Forms.Button
Public WithEvents lstR450 As System.Windows.Forms.ListBox
Public WithEvents lblR450 As System.Windows.Forms.Label
Public WithEvents lblWeSum As System.Windows.Forms.Label
Public WithEvents lblWeight As System.Windows.Forms.Label
Public WithEvents lblR300 As System.Windows.Forms.Label
Public WithEvents lblR200 As System.Windows.Forms.Label
Public WithEvents lblR100 As System.Windows.Forms.Label
Public WithEvents frRetard As System.Windows.Forms.GroupBox
Public WithEvents lstB450 As System.Windows.Forms.ListBox
Public WithEvents lstB300 As System.Windows.Forms.ListBox
Public WithEvents lstB200 As System.Windows.Forms.ListBox
Public WithEvents lstB100 As System.Windows.Forms.ListBox
Public WithEvents lstNo2 As System.Windows.Forms.ListBox
Public WithEvents lblS450 As System.Windows.Forms.Label
Public WithEvents lblS300 As System.Windows.Forms.Label
Public WithEvents lblS200 As System.Windows.Forms.Label
Public WithEvents lblS100 As System.Windows.Forms.Label
Public WithEvents lblB450 As System.Windows.Forms.Label
Public WithEvents lblB300 As System.Windows.Forms.Label
Public WithEvents lblB200 As System.Windows.Forms.Label
Public WithEvents lblB100 As System.Windows.Forms.Label
Public WithEvents lblNo2 As System.Windows.Forms.Label
Public WithEvents frBrake As System.Windows.Forms.GroupBox
Public WithEvents lstRadie As System.Windows.Forms.ListBox
Public WithEvents lstDiam As System.Windows.Forms.ListBox
Public WithEvents lstNo1 As System.Windows.Forms.ListBox
Public WithEvents lblRadie As System.Windows.Forms.Label
Public WithEvents lblDiam As System.Windows.Forms.Label
Public WithEvents lblNo1 As System.Windows.Forms.Label
Public WithEvents frTyre As System.Windows.Forms.GroupBox
Public WithEvents lstLever As System.Windows.Forms.ListBox
Public WithEvents lstCyl As System.Windows.Forms.ListBox
Public WithEvents lstAxle As System.Windows.Forms.ListBox
Public WithEvents lstType As System.Windows.Forms.ListBox
Public WithEvents lstNo As System.Windows.Forms.ListBox
Public WithEvents lblLever As System.Windows.Forms.Label
Public WithEvents lblCyl As System.Windows.Forms.Label
Public WithEvents lblAxle As System.Windows.Forms.Label
Public WithEvents lblType As System.Windows.Forms.Label
Public WithEvents lblNo As System.Windows.Forms.Label
Public WithEvents frAxle As System.Windows.Forms.GroupBox
Public WithEvents lblInfo As System.Windows.Forms.Label
Public WithEvents lblHeader As System.Windows.Forms.Label
Public WithEvents lstR100 As System.Windows.Forms.ListBox
Public WithEvents lstR200 As System.Windows.Forms.ListBox
Public WithEvents lstR300 As System.Windows.Forms.ListBox
'NOTE: The following procedure is required by the Windows Form Designer
'It can be modified using the Windows Form Designer.
'Do not modify it using the code editor.
<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.frChType = New System.Windows.Forms.GroupBox()
        Me.lblChosType = New System.Windows.Forms.Label()
        Me.fraDriver = New System.Windows.Forms.GroupBox()
        Me.lblDriver = New System.Windows.Forms.Label()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdLaw = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cmdChange = New System.Windows.Forms.Button()
        Me.frRetard = New System.Windows.Forms.GroupBox()
        Me.lstR450 = New System.Windows.Forms.ListBox()
        Me.lblR450 = New System.Windows.Forms.Label()
        Me.lblWeSum = New System.Windows.Forms.Label()
        Me.lblWeight = New System.Windows.Forms.Label()
        Me.lblR300 = New System.Windows.Forms.Label()
        Me.lblR200 = New System.Windows.Forms.Label()
        Me.lblR100 = New System.Windows.Forms.Label()
        Me.lstR300 = New System.Windows.Forms.ListBox()
        Me.lstR200 = New System.Windows.Forms.ListBox()
        Me.lstR100 = New System.Windows.Forms.ListBox()
        Me.frBrake = New System.Windows.Forms.GroupBox()
        Me.lstB450 = New System.Windows.Forms.ListBox()
        Me.lstB300 = New System.Windows.Forms.ListBox()
        Me.lstB200 = New System.Windows.Forms.ListBox()
        Me.lstB100 = New System.Windows.Forms.ListBox()
        Me.lstNo2 = New System.Windows.Forms.ListBox()
        Me.lblS450 = New System.Windows.Forms.Label()
        Me.lblS300 = New System.Windows.Forms.Label()
        Me.lblS200 = New System.Windows.Forms.Label()
        Me.lblS100 = New System.Windows.Forms.Label()
        Me.lblB450 = New System.Windows.Forms.Label()
        Me.lblB300 = New System.Windows.Forms.Label()
        Me.lblB200 = New System.Windows.Forms.Label()
        Me.lblB100 = New System.Windows.Forms.Label()
        Me.lblNo2 = New System.Windows.Forms.Label()
        Me.frTyre = New System.Windows.Forms.GroupBox()
        Me.lstRadie = New System.Windows.Forms.ListBox()
        Me.lstDiam = New System.Windows.Forms.ListBox()
        Me.lstNo1 = New System.Windows.Forms.ListBox()
        Me.lblRadie = New System.Windows.Forms.Label()
        Me.lblDiam = New System.Windows.Forms.Label()
        Me.lblNo1 = New System.Windows.Forms.Label()
        Me.frAxle = New System.Windows.Forms.GroupBox()
        Me.lstLever = New System.Windows.Forms.ListBox()
        Me.lstCyl = New System.Windows.Forms.ListBox()
        Me.lstAxle = New System.Windows.Forms.ListBox()
        Me.lstType = New System.Windows.Forms.ListBox()
        Me.lstNo = New System.Windows.Forms.ListBox()
        Me.lblLever = New System.Windows.Forms.Label()
        Me.lblCyl = New System.Windows.Forms.Label()
        Me.lblAxle = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblNo = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.frChType.SuspendLayout()
        Me.fraDriver.SuspendLayout()
        Me.frRetard.SuspendLayout()
        Me.frBrake.SuspendLayout()
        Me.frTyre.SuspendLayout()
        Me.frAxle.SuspendLayout()
        Me.SuspendLayout()
        '
        'frChType
        '
        Me.frChType.BackColor = System.Drawing.SystemColors.Control
        Me.frChType.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblChosType})
        Me.frChType.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frChType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frChType.Location = New System.Drawing.Point(467, 135)
        Me.frChType.Name = "frChType"
        Me.frChType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frChType.Size = New System.Drawing.Size(153, 54)
        Me.frChType.TabIndex = 58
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
        Me.lblChosType.Location = New System.Drawing.Point(34, 22)
        Me.lblChosType.Name = "lblChosType"
        Me.lblChosType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChosType.Size = New System.Drawing.Size(97, 22)
        Me.lblChosType.TabIndex = 59
        Me.lblChosType.Text = "lblChosType"
        Me.lblChosType.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fraDriver
        '
        Me.fraDriver.BackColor = System.Drawing.SystemColors.Control
        Me.fraDriver.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblDriver})
        Me.fraDriver.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDriver.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraDriver.Location = New System.Drawing.Point(467, 64)
        Me.fraDriver.Name = "fraDriver"
        Me.fraDriver.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDriver.Size = New System.Drawing.Size(153, 54)
        Me.fraDriver.TabIndex = 56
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
        Me.lblDriver.Location = New System.Drawing.Point(34, 22)
        Me.lblDriver.Name = "lblDriver"
        Me.lblDriver.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDriver.Size = New System.Drawing.Size(97, 22)
        Me.lblDriver.TabIndex = 57
        Me.lblDriver.Text = "lblDriver"
        Me.lblDriver.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(480, 424)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(137, 41)
        Me.cmdExit.TabIndex = 55
        Me.cmdExit.Text = "cmdExit"
        '
        'cmdLaw
        '
        Me.cmdLaw.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLaw.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLaw.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLaw.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLaw.Location = New System.Drawing.Point(480, 376)
        Me.cmdLaw.Name = "cmdLaw"
        Me.cmdLaw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLaw.Size = New System.Drawing.Size(137, 43)
        Me.cmdLaw.TabIndex = 1
        Me.cmdLaw.Text = "cmdLaw"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'cmdChange
        '
        Me.cmdChange.BackColor = System.Drawing.SystemColors.Control
        Me.cmdChange.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdChange.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChange.Location = New System.Drawing.Point(480, 328)
        Me.cmdChange.Name = "cmdChange"
        Me.cmdChange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdChange.Size = New System.Drawing.Size(136, 41)
        Me.cmdChange.TabIndex = 0
        Me.cmdChange.Text = "cmdChange"
        '
        'frRetard
        '
        Me.frRetard.BackColor = System.Drawing.SystemColors.Control
        Me.frRetard.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstR450, Me.lblR450, Me.lblWeSum, Me.lblWeight, Me.lblR300, Me.lblR200, Me.lblR100, Me.lstR300, Me.lstR200, Me.lstR100})
        Me.frRetard.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frRetard.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frRetard.Location = New System.Drawing.Point(16, 328)
        Me.frRetard.Name = "frRetard"
        Me.frRetard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frRetard.Size = New System.Drawing.Size(390, 97)
        Me.frRetard.TabIndex = 37
        Me.frRetard.TabStop = False
        Me.frRetard.Text = "frRetard"
        '
        'lstR450
        '
        Me.lstR450.BackColor = System.Drawing.SystemColors.Window
        Me.lstR450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstR450.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstR450.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstR450.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstR450.ItemHeight = 14
        Me.lstR450.Location = New System.Drawing.Point(200, 44)
        Me.lstR450.Name = "lstR450"
        Me.lstR450.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstR450.Size = New System.Drawing.Size(65, 44)
        Me.lstR450.TabIndex = 41
        Me.lstR450.TabStop = False
        '
        'lblR450
        '
        Me.lblR450.BackColor = System.Drawing.SystemColors.Window
        Me.lblR450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblR450.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR450.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR450.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblR450.Location = New System.Drawing.Point(200, 20)
        Me.lblR450.Name = "lblR450"
        Me.lblR450.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR450.Size = New System.Drawing.Size(65, 25)
        Me.lblR450.TabIndex = 43
        Me.lblR450.Text = "lblR450"
        '
        'lblWeSum
        '
        Me.lblWeSum.BackColor = System.Drawing.SystemColors.Window
        Me.lblWeSum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeSum.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWeSum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeSum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblWeSum.Location = New System.Drawing.Point(274, 44)
        Me.lblWeSum.Name = "lblWeSum"
        Me.lblWeSum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWeSum.Size = New System.Drawing.Size(109, 44)
        Me.lblWeSum.TabIndex = 52
        Me.lblWeSum.Text = "lblWeSum"
        Me.lblWeSum.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWeight
        '
        Me.lblWeight.BackColor = System.Drawing.SystemColors.Window
        Me.lblWeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWeight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeight.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblWeight.Location = New System.Drawing.Point(274, 20)
        Me.lblWeight.Name = "lblWeight"
        Me.lblWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWeight.Size = New System.Drawing.Size(109, 25)
        Me.lblWeight.TabIndex = 51
        Me.lblWeight.Text = "lblWeight"
        '
        'lblR300
        '
        Me.lblR300.BackColor = System.Drawing.SystemColors.Window
        Me.lblR300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblR300.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR300.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR300.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblR300.Location = New System.Drawing.Point(138, 20)
        Me.lblR300.Name = "lblR300"
        Me.lblR300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR300.Size = New System.Drawing.Size(63, 25)
        Me.lblR300.TabIndex = 42
        Me.lblR300.Text = "lblR300"
        '
        'lblR200
        '
        Me.lblR200.BackColor = System.Drawing.SystemColors.Window
        Me.lblR200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblR200.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR200.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR200.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblR200.Location = New System.Drawing.Point(73, 20)
        Me.lblR200.Name = "lblR200"
        Me.lblR200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR200.Size = New System.Drawing.Size(66, 25)
        Me.lblR200.TabIndex = 40
        Me.lblR200.Text = "lblR200"
        '
        'lblR100
        '
        Me.lblR100.BackColor = System.Drawing.SystemColors.Window
        Me.lblR100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblR100.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR100.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblR100.Location = New System.Drawing.Point(9, 20)
        Me.lblR100.Name = "lblR100"
        Me.lblR100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR100.Size = New System.Drawing.Size(65, 25)
        Me.lblR100.TabIndex = 39
        Me.lblR100.Text = "lblR100"
        '
        'lstR300
        '
        Me.lstR300.BackColor = System.Drawing.SystemColors.Window
        Me.lstR300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstR300.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstR300.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstR300.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstR300.ItemHeight = 14
        Me.lstR300.Location = New System.Drawing.Point(138, 44)
        Me.lstR300.Name = "lstR300"
        Me.lstR300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstR300.Size = New System.Drawing.Size(86, 44)
        Me.lstR300.TabIndex = 61
        Me.lstR300.TabStop = False
        '
        'lstR200
        '
        Me.lstR200.BackColor = System.Drawing.SystemColors.Window
        Me.lstR200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstR200.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstR200.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstR200.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstR200.ItemHeight = 14
        Me.lstR200.Location = New System.Drawing.Point(73, 44)
        Me.lstR200.Name = "lstR200"
        Me.lstR200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstR200.Size = New System.Drawing.Size(95, 44)
        Me.lstR200.TabIndex = 60
        Me.lstR200.TabStop = False
        '
        'lstR100
        '
        Me.lstR100.BackColor = System.Drawing.SystemColors.Window
        Me.lstR100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstR100.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstR100.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstR100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstR100.ItemHeight = 14
        Me.lstR100.Location = New System.Drawing.Point(9, 44)
        Me.lstR100.Name = "lstR100"
        Me.lstR100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstR100.Size = New System.Drawing.Size(95, 44)
        Me.lstR100.TabIndex = 59
        Me.lstR100.TabStop = False
        '
        'frBrake
        '
        Me.frBrake.BackColor = System.Drawing.SystemColors.Control
        Me.frBrake.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblS450, Me.lblS300, Me.lblS200, Me.lblS100, Me.lblB450, Me.lblB300, Me.lblB200, Me.lblB100, Me.lblNo2, Me.lstB450, Me.lstB300, Me.lstB200, Me.lstB100, Me.lstNo2})
        Me.frBrake.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frBrake.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frBrake.Location = New System.Drawing.Point(294, 200)
        Me.frBrake.Name = "frBrake"
        Me.frBrake.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frBrake.Size = New System.Drawing.Size(324, 121)
        Me.frBrake.TabIndex = 22
        Me.frBrake.TabStop = False
        Me.frBrake.Text = "frBrake"
        '
        'lstB450
        '
        Me.lstB450.BackColor = System.Drawing.SystemColors.Window
        Me.lstB450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstB450.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstB450.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstB450.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstB450.ItemHeight = 14
        Me.lstB450.Location = New System.Drawing.Point(251, 45)
        Me.lstB450.Name = "lstB450"
        Me.lstB450.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstB450.Size = New System.Drawing.Size(66, 44)
        Me.lstB450.TabIndex = 34
        Me.lstB450.TabStop = False
        '
        'lstB300
        '
        Me.lstB300.BackColor = System.Drawing.SystemColors.Window
        Me.lstB300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstB300.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstB300.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstB300.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstB300.ItemHeight = 14
        Me.lstB300.Location = New System.Drawing.Point(186, 45)
        Me.lstB300.Name = "lstB300"
        Me.lstB300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstB300.Size = New System.Drawing.Size(94, 44)
        Me.lstB300.TabIndex = 33
        Me.lstB300.TabStop = False
        '
        'lstB200
        '
        Me.lstB200.BackColor = System.Drawing.SystemColors.Window
        Me.lstB200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstB200.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstB200.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstB200.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstB200.ItemHeight = 14
        Me.lstB200.Location = New System.Drawing.Point(121, 45)
        Me.lstB200.Name = "lstB200"
        Me.lstB200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstB200.Size = New System.Drawing.Size(95, 44)
        Me.lstB200.TabIndex = 32
        Me.lstB200.TabStop = False
        '
        'lstB100
        '
        Me.lstB100.BackColor = System.Drawing.SystemColors.Window
        Me.lstB100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstB100.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstB100.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstB100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstB100.ItemHeight = 14
        Me.lstB100.Location = New System.Drawing.Point(57, 45)
        Me.lstB100.Name = "lstB100"
        Me.lstB100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstB100.Size = New System.Drawing.Size(87, 44)
        Me.lstB100.TabIndex = 31
        Me.lstB100.TabStop = False
        '
        'lstNo2
        '
        Me.lstNo2.BackColor = System.Drawing.SystemColors.Window
        Me.lstNo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstNo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstNo2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstNo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstNo2.ItemHeight = 14
        Me.lstNo2.Location = New System.Drawing.Point(7, 45)
        Me.lstNo2.Name = "lstNo2"
        Me.lstNo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstNo2.Size = New System.Drawing.Size(81, 44)
        Me.lstNo2.TabIndex = 30
        Me.lstNo2.TabStop = False
        '
        'lblS450
        '
        Me.lblS450.BackColor = System.Drawing.SystemColors.Window
        Me.lblS450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblS450.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS450.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS450.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblS450.Location = New System.Drawing.Point(251, 98)
        Me.lblS450.Name = "lblS450"
        Me.lblS450.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS450.Size = New System.Drawing.Size(66, 17)
        Me.lblS450.TabIndex = 48
        Me.lblS450.Text = "lblS450"
        Me.lblS450.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS300
        '
        Me.lblS300.BackColor = System.Drawing.SystemColors.Window
        Me.lblS300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblS300.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS300.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS300.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblS300.Location = New System.Drawing.Point(186, 98)
        Me.lblS300.Name = "lblS300"
        Me.lblS300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS300.Size = New System.Drawing.Size(66, 17)
        Me.lblS300.TabIndex = 47
        Me.lblS300.Text = "lblS300"
        Me.lblS300.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS200
        '
        Me.lblS200.BackColor = System.Drawing.SystemColors.Window
        Me.lblS200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblS200.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS200.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS200.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblS200.Location = New System.Drawing.Point(121, 98)
        Me.lblS200.Name = "lblS200"
        Me.lblS200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS200.Size = New System.Drawing.Size(67, 17)
        Me.lblS200.TabIndex = 46
        Me.lblS200.Text = "lblS200"
        Me.lblS200.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS100
        '
        Me.lblS100.BackColor = System.Drawing.SystemColors.Window
        Me.lblS100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblS100.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS100.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblS100.Location = New System.Drawing.Point(57, 98)
        Me.lblS100.Name = "lblS100"
        Me.lblS100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS100.Size = New System.Drawing.Size(65, 17)
        Me.lblS100.TabIndex = 45
        Me.lblS100.Text = "lblS100"
        Me.lblS100.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblB450
        '
        Me.lblB450.BackColor = System.Drawing.SystemColors.Window
        Me.lblB450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB450.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblB450.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB450.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblB450.Location = New System.Drawing.Point(251, 20)
        Me.lblB450.Name = "lblB450"
        Me.lblB450.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblB450.Size = New System.Drawing.Size(66, 26)
        Me.lblB450.TabIndex = 29
        Me.lblB450.Text = "lblB450"
        '
        'lblB300
        '
        Me.lblB300.BackColor = System.Drawing.SystemColors.Window
        Me.lblB300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB300.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblB300.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB300.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblB300.Location = New System.Drawing.Point(186, 20)
        Me.lblB300.Name = "lblB300"
        Me.lblB300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblB300.Size = New System.Drawing.Size(66, 26)
        Me.lblB300.TabIndex = 28
        Me.lblB300.Text = "lblB300"
        '
        'lblB200
        '
        Me.lblB200.BackColor = System.Drawing.SystemColors.Window
        Me.lblB200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB200.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblB200.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB200.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblB200.Location = New System.Drawing.Point(121, 20)
        Me.lblB200.Name = "lblB200"
        Me.lblB200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblB200.Size = New System.Drawing.Size(67, 26)
        Me.lblB200.TabIndex = 27
        Me.lblB200.Text = "lblB200"
        '
        'lblB100
        '
        Me.lblB100.BackColor = System.Drawing.SystemColors.Window
        Me.lblB100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB100.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblB100.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblB100.Location = New System.Drawing.Point(57, 20)
        Me.lblB100.Name = "lblB100"
        Me.lblB100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblB100.Size = New System.Drawing.Size(65, 26)
        Me.lblB100.TabIndex = 26
        Me.lblB100.Text = "lblB100"
        '
        'lblNo2
        '
        Me.lblNo2.BackColor = System.Drawing.SystemColors.Window
        Me.lblNo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNo2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo2.Location = New System.Drawing.Point(7, 20)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo2.Size = New System.Drawing.Size(51, 26)
        Me.lblNo2.TabIndex = 25
        Me.lblNo2.Text = "lblNo2"
        '
        'frTyre
        '
        Me.frTyre.BackColor = System.Drawing.SystemColors.Control
        Me.frTyre.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblRadie, Me.lblDiam, Me.lblNo1, Me.lstRadie, Me.lstDiam, Me.lstNo1})
        Me.frTyre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frTyre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frTyre.Location = New System.Drawing.Point(16, 200)
        Me.frTyre.Name = "frTyre"
        Me.frTyre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frTyre.Size = New System.Drawing.Size(235, 113)
        Me.frTyre.TabIndex = 16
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
        Me.lstRadie.Location = New System.Drawing.Point(153, 45)
        Me.lstRadie.Name = "lstRadie"
        Me.lstRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstRadie.Size = New System.Drawing.Size(75, 58)
        Me.lstRadie.TabIndex = 21
        Me.lstRadie.TabStop = False
        '
        'lstDiam
        '
        Me.lstDiam.BackColor = System.Drawing.SystemColors.Window
        Me.lstDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstDiam.ItemHeight = 14
        Me.lstDiam.Location = New System.Drawing.Point(47, 45)
        Me.lstDiam.Name = "lstDiam"
        Me.lstDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstDiam.Size = New System.Drawing.Size(145, 58)
        Me.lstDiam.TabIndex = 38
        Me.lstDiam.TabStop = False
        '
        'lstNo1
        '
        Me.lstNo1.BackColor = System.Drawing.SystemColors.Window
        Me.lstNo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstNo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstNo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstNo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstNo1.ItemHeight = 14
        Me.lstNo1.Location = New System.Drawing.Point(8, 45)
        Me.lstNo1.Name = "lstNo1"
        Me.lstNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstNo1.Size = New System.Drawing.Size(80, 58)
        Me.lstNo1.TabIndex = 54
        Me.lstNo1.TabStop = False
        '
        'lblRadie
        '
        Me.lblRadie.BackColor = System.Drawing.SystemColors.Window
        Me.lblRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRadie.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRadie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRadie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRadie.Location = New System.Drawing.Point(153, 21)
        Me.lblRadie.Name = "lblRadie"
        Me.lblRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRadie.Size = New System.Drawing.Size(75, 25)
        Me.lblRadie.TabIndex = 20
        Me.lblRadie.Text = "lblRadie"
        '
        'lblDiam
        '
        Me.lblDiam.BackColor = System.Drawing.SystemColors.Window
        Me.lblDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDiam.Location = New System.Drawing.Point(47, 21)
        Me.lblDiam.Name = "lblDiam"
        Me.lblDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDiam.Size = New System.Drawing.Size(107, 25)
        Me.lblDiam.TabIndex = 18
        Me.lblDiam.Text = "lblDiam"
        '
        'lblNo1
        '
        Me.lblNo1.BackColor = System.Drawing.SystemColors.Window
        Me.lblNo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo1.Location = New System.Drawing.Point(8, 21)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo1.Size = New System.Drawing.Size(40, 25)
        Me.lblNo1.TabIndex = 17
        Me.lblNo1.Text = "lblNo1"
        '
        'frAxle
        '
        Me.frAxle.BackColor = System.Drawing.SystemColors.Control
        Me.frAxle.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblLever, Me.lblCyl, Me.lblAxle, Me.lblType, Me.lblNo, Me.lstLever, Me.lstCyl, Me.lstAxle, Me.lstType, Me.lstNo})
        Me.frAxle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frAxle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frAxle.Location = New System.Drawing.Point(16, 64)
        Me.frAxle.Name = "frAxle"
        Me.frAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frAxle.Size = New System.Drawing.Size(447, 124)
        Me.frAxle.TabIndex = 3
        Me.frAxle.TabStop = False
        Me.frAxle.Text = "frAxle"
        '
        'lstLever
        '
        Me.lstLever.BackColor = System.Drawing.SystemColors.Window
        Me.lstLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstLever.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstLever.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstLever.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstLever.ItemHeight = 14
        Me.lstLever.Location = New System.Drawing.Point(370, 49)
        Me.lstLever.Name = "lstLever"
        Me.lstLever.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstLever.Size = New System.Drawing.Size(69, 58)
        Me.lstLever.TabIndex = 15
        Me.lstLever.TabStop = False
        '
        'lstCyl
        '
        Me.lstCyl.BackColor = System.Drawing.SystemColors.Window
        Me.lstCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstCyl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstCyl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCyl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstCyl.ItemHeight = 14
        Me.lstCyl.Location = New System.Drawing.Point(307, 49)
        Me.lstCyl.Name = "lstCyl"
        Me.lstCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstCyl.Size = New System.Drawing.Size(89, 58)
        Me.lstCyl.TabIndex = 14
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
        Me.lstAxle.Location = New System.Drawing.Point(132, 49)
        Me.lstAxle.Name = "lstAxle"
        Me.lstAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstAxle.Size = New System.Drawing.Size(209, 58)
        Me.lstAxle.TabIndex = 13
        '
        'lstType
        '
        Me.lstType.BackColor = System.Drawing.SystemColors.Window
        Me.lstType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstType.ItemHeight = 14
        Me.lstType.Location = New System.Drawing.Point(41, 49)
        Me.lstType.Name = "lstType"
        Me.lstType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstType.Size = New System.Drawing.Size(173, 58)
        Me.lstType.TabIndex = 12
        Me.lstType.TabStop = False
        '
        'lstNo
        '
        Me.lstNo.BackColor = System.Drawing.SystemColors.Window
        Me.lstNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstNo.ItemHeight = 14
        Me.lstNo.Location = New System.Drawing.Point(8, 49)
        Me.lstNo.Name = "lstNo"
        Me.lstNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstNo.Size = New System.Drawing.Size(70, 58)
        Me.lstNo.TabIndex = 11
        Me.lstNo.TabStop = False
        '
        'lblLever
        '
        Me.lblLever.BackColor = System.Drawing.SystemColors.Window
        Me.lblLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLever.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLever.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLever.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLever.Location = New System.Drawing.Point(370, 24)
        Me.lblLever.Name = "lblLever"
        Me.lblLever.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLever.Size = New System.Drawing.Size(69, 26)
        Me.lblLever.TabIndex = 8
        Me.lblLever.Text = "lblLever"
        '
        'lblCyl
        '
        Me.lblCyl.BackColor = System.Drawing.SystemColors.Window
        Me.lblCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCyl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCyl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCyl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblCyl.Location = New System.Drawing.Point(307, 24)
        Me.lblCyl.Name = "lblCyl"
        Me.lblCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCyl.Size = New System.Drawing.Size(64, 26)
        Me.lblCyl.TabIndex = 7
        Me.lblCyl.Text = "lblCyl"
        '
        'lblAxle
        '
        Me.lblAxle.BackColor = System.Drawing.SystemColors.Window
        Me.lblAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAxle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAxle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAxle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblAxle.Location = New System.Drawing.Point(132, 24)
        Me.lblAxle.Name = "lblAxle"
        Me.lblAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAxle.Size = New System.Drawing.Size(176, 26)
        Me.lblAxle.TabIndex = 6
        Me.lblAxle.Text = "lblAxle"
        '
        'lblType
        '
        Me.lblType.BackColor = System.Drawing.SystemColors.Window
        Me.lblType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblType.Location = New System.Drawing.Point(41, 24)
        Me.lblType.Name = "lblType"
        Me.lblType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblType.Size = New System.Drawing.Size(92, 26)
        Me.lblType.TabIndex = 5
        Me.lblType.Text = "lblType"
        '
        'lblNo
        '
        Me.lblNo.BackColor = System.Drawing.SystemColors.Window
        Me.lblNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo.Location = New System.Drawing.Point(8, 24)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo.Size = New System.Drawing.Size(34, 26)
        Me.lblNo.TabIndex = 4
        Me.lblNo.Text = "lblNo"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(10, 448)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(447, 26)
        Me.lblInfo.TabIndex = 44
        Me.lblInfo.Text = "lblInfo"
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(16, 8)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(597, 45)
        Me.lblHeader.TabIndex = 2
        Me.lblHeader.Text = "lblHeader"
        '
        'frmBrakePow
        '
        Me.AcceptButton = Me.cmdExit
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(632, 460)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.frChType, Me.fraDriver, Me.cmdExit, Me.cmdLaw, Me.cmdChange, Me.frRetard, Me.frBrake, Me.frTyre, Me.frAxle, Me.lblInfo, Me.lblHeader})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(108, 172)
        Me.Name = "frmBrakePow"
        Me.frChType.ResumeLayout(False)
        Me.fraDriver.ResumeLayout(False)
        Me.frRetard.ResumeLayout(False)
        Me.frBrake.ResumeLayout(False)
        Me.frTyre.ResumeLayout(False)
        Me.frAxle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
