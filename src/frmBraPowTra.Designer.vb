<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBraPowTra
#Region "Windows Form Designer generated code "
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	
	Private components As System.ComponentModel.IContainer
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdLaw = New System.Windows.Forms.Button
		Me.Timer1 = New System.Windows.Forms.Timer(components)
		Me.cmdExit = New System.Windows.Forms.Button
		Me.frAxle = New System.Windows.Forms.GroupBox
		Me.lstRadie = New System.Windows.Forms.ListBox
		Me.lstTyreDiam = New System.Windows.Forms.ListBox
		Me.lstLever = New System.Windows.Forms.ListBox
		Me.lstCyl = New System.Windows.Forms.ListBox
		Me.lstBrDiam = New System.Windows.Forms.ListBox
		Me.lstType = New System.Windows.Forms.ListBox
		Me.lstNo = New System.Windows.Forms.ListBox
		Me.lblType = New System.Windows.Forms.Label
		Me.lblRadie = New System.Windows.Forms.Label
		Me.lblTyreDiam = New System.Windows.Forms.Label
		Me.lblNo = New System.Windows.Forms.Label
		Me.lblBrakeDiam = New System.Windows.Forms.Label
		Me.lblCyl = New System.Windows.Forms.Label
		Me.lblLever = New System.Windows.Forms.Label
		Me.cmdChange = New System.Windows.Forms.Button
		Me.frBrake = New System.Windows.Forms.GroupBox
		Me.lstB450 = New System.Windows.Forms.ListBox
		Me.lstB300 = New System.Windows.Forms.ListBox
		Me.lstB200 = New System.Windows.Forms.ListBox
		Me.lstB100 = New System.Windows.Forms.ListBox
		Me.lstNo2 = New System.Windows.Forms.ListBox
		Me.lblS450 = New System.Windows.Forms.Label
		Me.lblNo2 = New System.Windows.Forms.Label
		Me.lblB100 = New System.Windows.Forms.Label
		Me.lblB200 = New System.Windows.Forms.Label
		Me.lblB300 = New System.Windows.Forms.Label
		Me.lblB450 = New System.Windows.Forms.Label
		Me.lblS100 = New System.Windows.Forms.Label
		Me.lblS200 = New System.Windows.Forms.Label
		Me.lblS300 = New System.Windows.Forms.Label
		Me.frRetard = New System.Windows.Forms.GroupBox
		Me.lblWeSum = New System.Windows.Forms.Label
		Me.lstR450 = New System.Windows.Forms.ListBox
		Me.lstR300 = New System.Windows.Forms.ListBox
		Me.lstR200 = New System.Windows.Forms.ListBox
		Me.lstR100 = New System.Windows.Forms.ListBox
		Me.lblWeight = New System.Windows.Forms.Label
		Me.lblR100 = New System.Windows.Forms.Label
		Me.lblR200 = New System.Windows.Forms.Label
		Me.lblR300 = New System.Windows.Forms.Label
		Me.lblR450 = New System.Windows.Forms.Label
		Me.lblHeader = New System.Windows.Forms.Label
		Me.lblInfo = New System.Windows.Forms.Label
		Me.frAxle.SuspendLayout()
		Me.frBrake.SuspendLayout()
		Me.frRetard.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdLaw
		'
		Me.cmdLaw.BackColor = System.Drawing.SystemColors.Control
		Me.cmdLaw.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdLaw.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdLaw.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdLaw.Location = New System.Drawing.Point(480, 328)
		Me.cmdLaw.Name = "cmdLaw"
		Me.cmdLaw.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdLaw.Size = New System.Drawing.Size(137, 41)
		Me.cmdLaw.TabIndex = 1
		Me.cmdLaw.Text = "cmdLaw"
		'
		'Timer1
		'
		Me.Timer1.Interval = 1
		'
		'cmdExit
		'
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(480, 376)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(137, 41)
		Me.cmdExit.TabIndex = 2
		Me.cmdExit.Text = "cmdExit"
		'
		'frAxle
		'
		Me.frAxle.BackColor = System.Drawing.SystemColors.Control
		Me.frAxle.Controls.AddRange(New System.Windows.Forms.Control() {lblType, lblRadie, lblTyreDiam, lblNo, lblBrakeDiam, lblCyl, lblLever, lstRadie, lstTyreDiam, lstLever, lstCyl, lstBrDiam, lstType, lstNo})
		Me.frAxle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frAxle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frAxle.Location = New System.Drawing.Point(8, 58)
		Me.frAxle.Name = "frAxle"
		Me.frAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frAxle.Size = New System.Drawing.Size(615, 131)
		Me.frAxle.TabIndex = 34
		Me.frAxle.TabStop = False
		Me.frAxle.Text = "frAxle"
		'
		'lstRadie
		'
		Me.lstRadie.BackColor = System.Drawing.SystemColors.Window
		Me.lstRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstRadie.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstRadie.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstRadie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstRadie.ItemHeight = 14
		Me.lstRadie.Location = New System.Drawing.Point(533, 48)
		Me.lstRadie.Name = "lstRadie"
		Me.lstRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstRadie.Size = New System.Drawing.Size(73, 58)
		Me.lstRadie.TabIndex = 31
		Me.lstRadie.TabStop = False
		'
		'lstTyreDiam
		'
		Me.lstTyreDiam.BackColor = System.Drawing.SystemColors.Window
		Me.lstTyreDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstTyreDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstTyreDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstTyreDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstTyreDiam.ItemHeight = 14
		Me.lstTyreDiam.Location = New System.Drawing.Point(441, 48)
		Me.lstTyreDiam.Name = "lstTyreDiam"
		Me.lstTyreDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstTyreDiam.Size = New System.Drawing.Size(127, 58)
		Me.lstTyreDiam.TabIndex = 41
		'
		'lstLever
		'
		Me.lstLever.BackColor = System.Drawing.SystemColors.Window
		Me.lstLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstLever.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstLever.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstLever.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstLever.ItemHeight = 14
		Me.lstLever.Location = New System.Drawing.Point(369, 48)
		Me.lstLever.Name = "lstLever"
		Me.lstLever.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstLever.Size = New System.Drawing.Size(111, 58)
		Me.lstLever.TabIndex = 50
		'
		'lstCyl
		'
		Me.lstCyl.BackColor = System.Drawing.SystemColors.Window
		Me.lstCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstCyl.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstCyl.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstCyl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstCyl.ItemHeight = 14
		Me.lstCyl.Location = New System.Drawing.Point(289, 48)
		Me.lstCyl.Name = "lstCyl"
		Me.lstCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstCyl.Size = New System.Drawing.Size(111, 58)
		Me.lstCyl.TabIndex = 37
		'
		'lstBrDiam
		'
		Me.lstBrDiam.BackColor = System.Drawing.SystemColors.Window
		Me.lstBrDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstBrDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstBrDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstBrDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstBrDiam.ItemHeight = 14
		Me.lstBrDiam.Location = New System.Drawing.Point(202, 48)
		Me.lstBrDiam.Name = "lstBrDiam"
		Me.lstBrDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstBrDiam.Size = New System.Drawing.Size(126, 58)
		Me.lstBrDiam.TabIndex = 38
		'
		'lstType
		'
		Me.lstType.BackColor = System.Drawing.SystemColors.Window
		Me.lstType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstType.ItemHeight = 14
		Me.lstType.Location = New System.Drawing.Point(64, 48)
		Me.lstType.Name = "lstType"
		Me.lstType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstType.Size = New System.Drawing.Size(176, 58)
		Me.lstType.TabIndex = 39
		'
		'lstNo
		'
		Me.lstNo.BackColor = System.Drawing.SystemColors.Window
		Me.lstNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstNo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstNo.ItemHeight = 14
		Me.lstNo.Location = New System.Drawing.Point(7, 48)
		Me.lstNo.Name = "lstNo"
		Me.lstNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstNo.Size = New System.Drawing.Size(129, 58)
		Me.lstNo.TabIndex = 40
		'
		'lblType
		'
		Me.lblType.BackColor = System.Drawing.SystemColors.Window
		Me.lblType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblType.Location = New System.Drawing.Point(64, 24)
		Me.lblType.Name = "lblType"
		Me.lblType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblType.Size = New System.Drawing.Size(139, 25)
		Me.lblType.TabIndex = 45
		Me.lblType.Text = "lblType"
		'
		'lblRadie
		'
		Me.lblRadie.BackColor = System.Drawing.SystemColors.Window
		Me.lblRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblRadie.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRadie.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRadie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblRadie.Location = New System.Drawing.Point(533, 24)
		Me.lblRadie.Name = "lblRadie"
		Me.lblRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRadie.Size = New System.Drawing.Size(73, 25)
		Me.lblRadie.TabIndex = 32
		Me.lblRadie.Text = "lblRadie"
		'
		'lblTyreDiam
		'
		Me.lblTyreDiam.BackColor = System.Drawing.SystemColors.Window
		Me.lblTyreDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblTyreDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTyreDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTyreDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblTyreDiam.Location = New System.Drawing.Point(441, 24)
		Me.lblTyreDiam.Name = "lblTyreDiam"
		Me.lblTyreDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTyreDiam.Size = New System.Drawing.Size(94, 25)
		Me.lblTyreDiam.TabIndex = 33
		Me.lblTyreDiam.Text = "lblTyreDiam"
		'
		'lblNo
		'
		Me.lblNo.BackColor = System.Drawing.SystemColors.Window
		Me.lblNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNo.Location = New System.Drawing.Point(7, 24)
		Me.lblNo.Name = "lblNo"
		Me.lblNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNo.Size = New System.Drawing.Size(58, 25)
		Me.lblNo.TabIndex = 46
		Me.lblNo.Text = "lblNo"
		'
		'lblBrakeDiam
		'
		Me.lblBrakeDiam.BackColor = System.Drawing.SystemColors.Window
		Me.lblBrakeDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblBrakeDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBrakeDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBrakeDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblBrakeDiam.Location = New System.Drawing.Point(202, 24)
		Me.lblBrakeDiam.Name = "lblBrakeDiam"
		Me.lblBrakeDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBrakeDiam.Size = New System.Drawing.Size(88, 25)
		Me.lblBrakeDiam.TabIndex = 44
		Me.lblBrakeDiam.Text = "lblBrakeDiam"
		'
		'lblCyl
		'
		Me.lblCyl.BackColor = System.Drawing.SystemColors.Window
		Me.lblCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCyl.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCyl.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCyl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblCyl.Location = New System.Drawing.Point(289, 24)
		Me.lblCyl.Name = "lblCyl"
		Me.lblCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCyl.Size = New System.Drawing.Size(81, 25)
		Me.lblCyl.TabIndex = 43
		Me.lblCyl.Text = "lblCyl"
		'
		'lblLever
		'
		Me.lblLever.BackColor = System.Drawing.SystemColors.Window
		Me.lblLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblLever.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLever.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLever.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblLever.Location = New System.Drawing.Point(369, 24)
		Me.lblLever.Name = "lblLever"
		Me.lblLever.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLever.Size = New System.Drawing.Size(73, 25)
		Me.lblLever.TabIndex = 42
		Me.lblLever.Text = "lblLever"
		'
		'cmdChange
		'
		Me.cmdChange.BackColor = System.Drawing.SystemColors.Control
		Me.cmdChange.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdChange.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdChange.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdChange.Location = New System.Drawing.Point(480, 280)
		Me.cmdChange.Name = "cmdChange"
		Me.cmdChange.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdChange.Size = New System.Drawing.Size(137, 41)
		Me.cmdChange.TabIndex = 0
		Me.cmdChange.Text = "cmdChange"
		'
		'frBrake
		'
		Me.frBrake.BackColor = System.Drawing.SystemColors.Control
		Me.frBrake.Controls.AddRange(New System.Windows.Forms.Control() {lblS450, lblNo2, lblB100, lblB200, lblB300, lblB450, lblS100, lblS200, lblS300, lstB450, lstB300, lstB200, lstB100, lstNo2})
		Me.frBrake.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frBrake.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frBrake.Location = New System.Drawing.Point(8, 192)
		Me.frBrake.Name = "frBrake"
		Me.frBrake.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frBrake.Size = New System.Drawing.Size(350, 137)
		Me.frBrake.TabIndex = 14
		Me.frBrake.TabStop = False
		Me.frBrake.Text = "frBrake"
		'
		'lstB450
		'
		Me.lstB450.BackColor = System.Drawing.SystemColors.Window
		Me.lstB450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstB450.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstB450.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstB450.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstB450.ItemHeight = 14
		Me.lstB450.Location = New System.Drawing.Point(270, 43)
		Me.lstB450.Name = "lstB450"
		Me.lstB450.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstB450.Size = New System.Drawing.Size(73, 58)
		Me.lstB450.TabIndex = 15
		Me.lstB450.TabStop = False
		'
		'lstB300
		'
		Me.lstB300.BackColor = System.Drawing.SystemColors.Window
		Me.lstB300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstB300.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstB300.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstB300.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstB300.ItemHeight = 14
		Me.lstB300.Location = New System.Drawing.Point(199, 43)
		Me.lstB300.Name = "lstB300"
		Me.lstB300.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstB300.Size = New System.Drawing.Size(105, 58)
		Me.lstB300.TabIndex = 18
		'
		'lstB200
		'
		Me.lstB200.BackColor = System.Drawing.SystemColors.Window
		Me.lstB200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstB200.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstB200.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstB200.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstB200.ItemHeight = 14
		Me.lstB200.Location = New System.Drawing.Point(125, 43)
		Me.lstB200.Name = "lstB200"
		Me.lstB200.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstB200.Size = New System.Drawing.Size(115, 58)
		Me.lstB200.TabIndex = 19
		'
		'lstB100
		'
		Me.lstB100.BackColor = System.Drawing.SystemColors.Window
		Me.lstB100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstB100.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstB100.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstB100.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstB100.ItemHeight = 14
		Me.lstB100.Location = New System.Drawing.Point(64, 43)
		Me.lstB100.Name = "lstB100"
		Me.lstB100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstB100.Size = New System.Drawing.Size(104, 58)
		Me.lstB100.TabIndex = 20
		'
		'lstNo2
		'
		Me.lstNo2.BackColor = System.Drawing.SystemColors.Window
		Me.lstNo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstNo2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstNo2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstNo2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstNo2.ItemHeight = 14
		Me.lstNo2.Location = New System.Drawing.Point(7, 43)
		Me.lstNo2.Name = "lstNo2"
		Me.lstNo2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstNo2.Size = New System.Drawing.Size(89, 58)
		Me.lstNo2.TabIndex = 21
		'
		'lblS450
		'
		Me.lblS450.BackColor = System.Drawing.SystemColors.Window
		Me.lblS450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblS450.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblS450.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblS450.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblS450.Location = New System.Drawing.Point(270, 108)
		Me.lblS450.Name = "lblS450"
		Me.lblS450.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblS450.Size = New System.Drawing.Size(73, 16)
		Me.lblS450.TabIndex = 22
		Me.lblS450.Text = "lblS450"
		Me.lblS450.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblNo2
		'
		Me.lblNo2.BackColor = System.Drawing.SystemColors.Window
		Me.lblNo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNo2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNo2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNo2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNo2.Location = New System.Drawing.Point(7, 19)
		Me.lblNo2.Name = "lblNo2"
		Me.lblNo2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNo2.Size = New System.Drawing.Size(58, 25)
		Me.lblNo2.TabIndex = 30
		Me.lblNo2.Text = "lblNo2"
		'
		'lblB100
		'
		Me.lblB100.BackColor = System.Drawing.SystemColors.Window
		Me.lblB100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblB100.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblB100.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblB100.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblB100.Location = New System.Drawing.Point(64, 19)
		Me.lblB100.Name = "lblB100"
		Me.lblB100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblB100.Size = New System.Drawing.Size(63, 25)
		Me.lblB100.TabIndex = 29
		Me.lblB100.Text = "lblB100"
		'
		'lblB200
		'
		Me.lblB200.BackColor = System.Drawing.SystemColors.Window
		Me.lblB200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblB200.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblB200.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblB200.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblB200.Location = New System.Drawing.Point(125, 19)
		Me.lblB200.Name = "lblB200"
		Me.lblB200.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblB200.Size = New System.Drawing.Size(75, 25)
		Me.lblB200.TabIndex = 28
		Me.lblB200.Text = "lblB200"
		'
		'lblB300
		'
		Me.lblB300.BackColor = System.Drawing.SystemColors.Window
		Me.lblB300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblB300.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblB300.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblB300.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblB300.Location = New System.Drawing.Point(199, 19)
		Me.lblB300.Name = "lblB300"
		Me.lblB300.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblB300.Size = New System.Drawing.Size(72, 25)
		Me.lblB300.TabIndex = 27
		Me.lblB300.Text = "lblB300"
		'
		'lblB450
		'
		Me.lblB450.BackColor = System.Drawing.SystemColors.Window
		Me.lblB450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblB450.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblB450.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblB450.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblB450.Location = New System.Drawing.Point(270, 19)
		Me.lblB450.Name = "lblB450"
		Me.lblB450.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblB450.Size = New System.Drawing.Size(73, 25)
		Me.lblB450.TabIndex = 26
		Me.lblB450.Text = "lblB450"
		'
		'lblS100
		'
		Me.lblS100.BackColor = System.Drawing.SystemColors.Window
		Me.lblS100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblS100.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblS100.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblS100.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblS100.Location = New System.Drawing.Point(64, 108)
		Me.lblS100.Name = "lblS100"
		Me.lblS100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblS100.Size = New System.Drawing.Size(63, 16)
		Me.lblS100.TabIndex = 25
		Me.lblS100.Text = "lblS100"
		Me.lblS100.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblS200
		'
		Me.lblS200.BackColor = System.Drawing.SystemColors.Window
		Me.lblS200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblS200.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblS200.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblS200.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblS200.Location = New System.Drawing.Point(125, 108)
		Me.lblS200.Name = "lblS200"
		Me.lblS200.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblS200.Size = New System.Drawing.Size(75, 16)
		Me.lblS200.TabIndex = 24
		Me.lblS200.Text = "lblS200"
		Me.lblS200.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblS300
		'
		Me.lblS300.BackColor = System.Drawing.SystemColors.Window
		Me.lblS300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblS300.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblS300.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblS300.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblS300.Location = New System.Drawing.Point(199, 108)
		Me.lblS300.Name = "lblS300"
		Me.lblS300.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblS300.Size = New System.Drawing.Size(72, 16)
		Me.lblS300.TabIndex = 23
		Me.lblS300.Text = "lblS300"
		Me.lblS300.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'frRetard
		'
		Me.frRetard.BackColor = System.Drawing.SystemColors.Control
		Me.frRetard.Controls.AddRange(New System.Windows.Forms.Control() {lblWeSum, lblWeight, lblR100, lblR200, lblR300, lblR450, lstR450, lstR300, lstR200, lstR100})
		Me.frRetard.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frRetard.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frRetard.Location = New System.Drawing.Point(8, 336)
		Me.frRetard.Name = "frRetard"
		Me.frRetard.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frRetard.Size = New System.Drawing.Size(349, 81)
		Me.frRetard.TabIndex = 3
		Me.frRetard.TabStop = False
		Me.frRetard.Text = "frRetard"
		'
		'lblWeSum
		'
		Me.lblWeSum.BackColor = System.Drawing.SystemColors.Window
		Me.lblWeSum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblWeSum.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblWeSum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeSum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblWeSum.Location = New System.Drawing.Point(232, 45)
		Me.lblWeSum.Name = "lblWeSum"
		Me.lblWeSum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblWeSum.Size = New System.Drawing.Size(109, 30)
		Me.lblWeSum.TabIndex = 49
		Me.lblWeSum.Text = "lblWeSum"
		Me.lblWeSum.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lstR450
		'
		Me.lstR450.BackColor = System.Drawing.SystemColors.Window
		Me.lstR450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstR450.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstR450.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstR450.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstR450.ItemHeight = 14
		Me.lstR450.Location = New System.Drawing.Point(175, 45)
		Me.lstR450.Name = "lstR450"
		Me.lstR450.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstR450.Size = New System.Drawing.Size(97, 30)
		Me.lstR450.TabIndex = 9
		Me.lstR450.TabStop = False
		'
		'lstR300
		'
		Me.lstR300.BackColor = System.Drawing.SystemColors.Window
		Me.lstR300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstR300.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstR300.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstR300.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstR300.ItemHeight = 14
		Me.lstR300.Location = New System.Drawing.Point(120, 45)
		Me.lstR300.Name = "lstR300"
		Me.lstR300.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstR300.Size = New System.Drawing.Size(80, 30)
		Me.lstR300.TabIndex = 6
		Me.lstR300.TabStop = False
		'
		'lstR200
		'
		Me.lstR200.BackColor = System.Drawing.SystemColors.Window
		Me.lstR200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstR200.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstR200.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstR200.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstR200.ItemHeight = 14
		Me.lstR200.Location = New System.Drawing.Point(64, 45)
		Me.lstR200.Name = "lstR200"
		Me.lstR200.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstR200.Size = New System.Drawing.Size(88, 30)
		Me.lstR200.TabIndex = 7
		Me.lstR200.TabStop = False
		'
		'lstR100
		'
		Me.lstR100.BackColor = System.Drawing.SystemColors.Window
		Me.lstR100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstR100.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstR100.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstR100.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstR100.ItemHeight = 14
		Me.lstR100.Location = New System.Drawing.Point(8, 45)
		Me.lstR100.Name = "lstR100"
		Me.lstR100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstR100.Size = New System.Drawing.Size(80, 30)
		Me.lstR100.TabIndex = 8
		Me.lstR100.TabStop = False
		'
		'lblWeight
		'
		Me.lblWeight.BackColor = System.Drawing.SystemColors.Window
		Me.lblWeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblWeight.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblWeight.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeight.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblWeight.Location = New System.Drawing.Point(232, 21)
		Me.lblWeight.Name = "lblWeight"
		Me.lblWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblWeight.Size = New System.Drawing.Size(109, 25)
		Me.lblWeight.TabIndex = 48
		Me.lblWeight.Text = "lblWeight"
		'
		'lblR100
		'
		Me.lblR100.BackColor = System.Drawing.SystemColors.Window
		Me.lblR100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblR100.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblR100.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblR100.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblR100.Location = New System.Drawing.Point(8, 21)
		Me.lblR100.Name = "lblR100"
		Me.lblR100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblR100.Size = New System.Drawing.Size(57, 25)
		Me.lblR100.TabIndex = 12
		Me.lblR100.Text = "lblR100"
		'
		'lblR200
		'
		Me.lblR200.BackColor = System.Drawing.SystemColors.Window
		Me.lblR200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblR200.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblR200.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblR200.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblR200.Location = New System.Drawing.Point(64, 21)
		Me.lblR200.Name = "lblR200"
		Me.lblR200.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblR200.Size = New System.Drawing.Size(57, 25)
		Me.lblR200.TabIndex = 11
		Me.lblR200.Text = "lblR200"
		'
		'lblR300
		'
		Me.lblR300.BackColor = System.Drawing.SystemColors.Window
		Me.lblR300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblR300.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblR300.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblR300.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblR300.Location = New System.Drawing.Point(120, 21)
		Me.lblR300.Name = "lblR300"
		Me.lblR300.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblR300.Size = New System.Drawing.Size(57, 25)
		Me.lblR300.TabIndex = 10
		Me.lblR300.Text = "lblR300"
		'
		'lblR450
		'
		Me.lblR450.BackColor = System.Drawing.SystemColors.Window
		Me.lblR450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblR450.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblR450.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblR450.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblR450.Location = New System.Drawing.Point(175, 21)
		Me.lblR450.Name = "lblR450"
		Me.lblR450.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblR450.Size = New System.Drawing.Size(58, 25)
		Me.lblR450.TabIndex = 9
		Me.lblR450.Text = "lblR450"
		'
		'lblHeader
		'
		Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblHeader.Location = New System.Drawing.Point(14, 8)
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeader.Size = New System.Drawing.Size(610, 46)
		Me.lblHeader.TabIndex = 13
		Me.lblHeader.Text = "lblHeader"
		'
		'lblInfo
		'
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(13, 431)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(596, 31)
		Me.lblInfo.TabIndex = 47
		Me.lblInfo.Text = "lblInfo"
		'
		'frmBraPowTra
		'
		Me.AcceptButton = Me.cmdExit
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.ClientSize = New System.Drawing.Size(632, 461)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control() {cmdLaw, cmdExit, frAxle, cmdChange, frBrake, frRetard, lblHeader, lblInfo})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(7, 188)
		Me.Name = "frmBraPowTra"
		Me.frAxle.ResumeLayout(False)
		Me.frBrake.ResumeLayout(False)
		Me.frRetard.ResumeLayout(False)
		Me.ResumeLayout(False)
		
	End Sub
	Public WithEvents cmdLaw As System.Windows.Forms.Button
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents lstRadie As System.Windows.Forms.ListBox
	Public WithEvents lstTyreDiam As System.Windows.Forms.ListBox
	Public WithEvents lstLever As System.Windows.Forms.ListBox
	Public WithEvents lstCyl As System.Windows.Forms.ListBox
	Public WithEvents lstBrDiam As System.Windows.Forms.ListBox
	Public WithEvents lstType As System.Windows.Forms.ListBox
	Public WithEvents lstNo As System.Windows.Forms.ListBox
	Public WithEvents lblType As System.Windows.Forms.Label
	Public WithEvents lblRadie As System.Windows.Forms.Label
	Public WithEvents lblTyreDiam As System.Windows.Forms.Label
	Public WithEvents lblNo As System.Windows.Forms.Label
	Public WithEvents lblBrakeDiam As System.Windows.Forms.Label
	Public WithEvents lblCyl As System.Windows.Forms.Label
	Public WithEvents lblLever As System.Windows.Forms.Label
	Public WithEvents frAxle As System.Windows.Forms.GroupBox
	Public WithEvents cmdChange As System.Windows.Forms.Button
	Public WithEvents lstB450 As System.Windows.Forms.ListBox
	Public WithEvents lstB300 As System.Windows.Forms.ListBox
	Public WithEvents lstB200 As System.Windows.Forms.ListBox
	Public WithEvents lstB100 As System.Windows.Forms.ListBox
	Public WithEvents lstNo2 As System.Windows.Forms.ListBox
	Public WithEvents lblS450 As System.Windows.Forms.Label
	Public WithEvents lblNo2 As System.Windows.Forms.Label
	Public WithEvents lblB100 As System.Windows.Forms.Label
	Public WithEvents lblB200 As System.Windows.Forms.Label
	Public WithEvents lblB300 As System.Windows.Forms.Label
	Public WithEvents lblB450 As System.Windows.Forms.Label
	Public WithEvents lblS100 As System.Windows.Forms.Label
	Public WithEvents lblS200 As System.Windows.Forms.Label
	Public WithEvents lblS300 As System.Windows.Forms.Label
	Public WithEvents frBrake As System.Windows.Forms.GroupBox
	Public WithEvents lstR300 As System.Windows.Forms.ListBox
	Public WithEvents lstR200 As System.Windows.Forms.ListBox
	Public WithEvents lstR100 As System.Windows.Forms.ListBox
	Public WithEvents lblWeSum As System.Windows.Forms.Label
	Public WithEvents lblWeight As System.Windows.Forms.Label
	Public WithEvents lblR100 As System.Windows.Forms.Label
	Public WithEvents lblR200 As System.Windows.Forms.Label
	Public WithEvents lblR300 As System.Windows.Forms.Label
	Public WithEvents lblR450 As System.Windows.Forms.Label
	Public WithEvents frRetard As System.Windows.Forms.GroupBox
	Public WithEvents lblHeader As System.Windows.Forms.Label
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lstR450 As System.Windows.Forms.ListBox
#End Region 
End Class
