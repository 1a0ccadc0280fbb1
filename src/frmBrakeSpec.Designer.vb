Option Strict Off
Option Explicit On
Partial Class frmBrakeSpec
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
	Public WithEvents cmdPrint As System.Windows.Forms.Button
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents tbRegNoTra As System.Windows.Forms.TextBox
	Public WithEvents tbChassinoTra As System.Windows.Forms.TextBox
	Public WithEvents chkLKVTra As System.Windows.Forms.CheckBox
	Public WithEvents lblRegNoTra As System.Windows.Forms.Label
	Public WithEvents lblChassinoTra As System.Windows.Forms.Label
	Public WithEvents frTrailer As System.Windows.Forms.GroupBox
	Public WithEvents tbIssuer As System.Windows.Forms.TextBox
	Public WithEvents tbCustomer As System.Windows.Forms.TextBox
	Public WithEvents tbDistrict As System.Windows.Forms.TextBox
	Public WithEvents tbDate As System.Windows.Forms.TextBox
	Public WithEvents lblIssuer As System.Windows.Forms.Label
	Public WithEvents lblCustomer As System.Windows.Forms.Label
	Public WithEvents lblDistrict As System.Windows.Forms.Label
	Public WithEvents lblDate As System.Windows.Forms.Label
	Public WithEvents frOblData As System.Windows.Forms.GroupBox
	Public WithEvents chkPilot As System.Windows.Forms.CheckBox
	Public WithEvents chkRvent As System.Windows.Forms.CheckBox
    Public WithEvents chkLKV As System.Windows.Forms.CheckBox
	Public WithEvents tbChassino As System.Windows.Forms.TextBox
	Public WithEvents tbRegNo As System.Windows.Forms.TextBox
	Public WithEvents lblChassino As System.Windows.Forms.Label
	Public WithEvents lblRegNo As System.Windows.Forms.Label
	Public WithEvents frVehicle As System.Windows.Forms.GroupBox
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.frTrailer = New System.Windows.Forms.GroupBox
        Me.tbRegNoTra = New System.Windows.Forms.TextBox
        Me.tbChassinoTra = New System.Windows.Forms.TextBox
        Me.chkLKVTra = New System.Windows.Forms.CheckBox
        Me.lblRegNoTra = New System.Windows.Forms.Label
        Me.lblChassinoTra = New System.Windows.Forms.Label
        Me.frOblData = New System.Windows.Forms.GroupBox
        Me.tbIssuer = New System.Windows.Forms.TextBox
        Me.tbCustomer = New System.Windows.Forms.TextBox
        Me.tbDistrict = New System.Windows.Forms.TextBox
        Me.tbDate = New System.Windows.Forms.TextBox
        Me.lblIssuer = New System.Windows.Forms.Label
        Me.lblCustomer = New System.Windows.Forms.Label
        Me.lblDistrict = New System.Windows.Forms.Label
        Me.lblDate = New System.Windows.Forms.Label
        Me.frVehicle = New System.Windows.Forms.GroupBox
        Me.chkPilot = New System.Windows.Forms.CheckBox
        Me.chkRvent = New System.Windows.Forms.CheckBox
        Me.chkLKV = New System.Windows.Forms.CheckBox
        Me.tbChassino = New System.Windows.Forms.TextBox
        Me.tbRegNo = New System.Windows.Forms.TextBox
        Me.lblChassino = New System.Windows.Forms.Label
        Me.lblRegNo = New System.Windows.Forms.Label
        Me.lblInfo = New System.Windows.Forms.Label
        Me.lblHeader = New System.Windows.Forms.Label
        Me.frTrailer.SuspendLayout()
        Me.frOblData.SuspendLayout()
        Me.frVehicle.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.Location = New System.Drawing.Point(480, 344)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrint.Size = New System.Drawing.Size(141, 46)
        Me.cmdPrint.TabIndex = 26
        Me.cmdPrint.Text = "cmdPrint"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(480, 397)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(141, 46)
        Me.cmdExit.TabIndex = 11
        Me.cmdExit.Text = "cmdExit"
        '
        'frTrailer
        '
        Me.frTrailer.BackColor = System.Drawing.SystemColors.Control
        Me.frTrailer.Controls.AddRange(New System.Windows.Forms.Control() {Me.tbRegNoTra, Me.tbChassinoTra, Me.chkLKVTra, Me.lblRegNoTra, Me.lblChassinoTra})
        Me.frTrailer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frTrailer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frTrailer.Location = New System.Drawing.Point(274, 176)
        Me.frTrailer.Name = "frTrailer"
        Me.frTrailer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frTrailer.Size = New System.Drawing.Size(244, 143)
        Me.frTrailer.TabIndex = 23
        Me.frTrailer.TabStop = False
        Me.frTrailer.Text = "frTrailer"
        '
        'tbRegNoTra
        '
        Me.tbRegNoTra.AcceptsReturn = True
        Me.tbRegNoTra.AutoSize = False
        Me.tbRegNoTra.BackColor = System.Drawing.SystemColors.Window
        Me.tbRegNoTra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbRegNoTra.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRegNoTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRegNoTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRegNoTra.Location = New System.Drawing.Point(147, 22)
        Me.tbRegNoTra.MaxLength = 0
        Me.tbRegNoTra.Name = "tbRegNoTra"
        Me.tbRegNoTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRegNoTra.Size = New System.Drawing.Size(87, 30)
        Me.tbRegNoTra.TabIndex = 8
        Me.tbRegNoTra.Text = ""
        '
        'tbChassinoTra
        '
        Me.tbChassinoTra.AcceptsReturn = True
        Me.tbChassinoTra.AutoSize = False
        Me.tbChassinoTra.BackColor = System.Drawing.SystemColors.Window
        Me.tbChassinoTra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbChassinoTra.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbChassinoTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbChassinoTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbChassinoTra.Location = New System.Drawing.Point(147, 55)
        Me.tbChassinoTra.MaxLength = 0
        Me.tbChassinoTra.Name = "tbChassinoTra"
        Me.tbChassinoTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbChassinoTra.Size = New System.Drawing.Size(87, 31)
        Me.tbChassinoTra.TabIndex = 9
        Me.tbChassinoTra.Text = ""
        '
        'chkLKVTra
        '
        Me.chkLKVTra.BackColor = System.Drawing.SystemColors.Control
        Me.chkLKVTra.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLKVTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLKVTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkLKVTra.Location = New System.Drawing.Point(12, 93)
        Me.chkLKVTra.Name = "chkLKVTra"
        Me.chkLKVTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLKVTra.Size = New System.Drawing.Size(214, 29)
        Me.chkLKVTra.TabIndex = 10
        Me.chkLKVTra.Text = "chkLKVTra"
        '
        'lblRegNoTra
        '
        Me.lblRegNoTra.BackColor = System.Drawing.SystemColors.Window
        Me.lblRegNoTra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRegNoTra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRegNoTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegNoTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRegNoTra.Location = New System.Drawing.Point(7, 22)
        Me.lblRegNoTra.Name = "lblRegNoTra"
        Me.lblRegNoTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRegNoTra.Size = New System.Drawing.Size(140, 30)
        Me.lblRegNoTra.TabIndex = 25
        Me.lblRegNoTra.Text = "lblRegNoTra"
        '
        'lblChassinoTra
        '
        Me.lblChassinoTra.BackColor = System.Drawing.SystemColors.Window
        Me.lblChassinoTra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblChassinoTra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChassinoTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChassinoTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChassinoTra.Location = New System.Drawing.Point(7, 56)
        Me.lblChassinoTra.Name = "lblChassinoTra"
        Me.lblChassinoTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChassinoTra.Size = New System.Drawing.Size(140, 30)
        Me.lblChassinoTra.TabIndex = 24
        Me.lblChassinoTra.Text = "lblChassinoTra"
        '
        'frOblData
        '
        Me.frOblData.BackColor = System.Drawing.SystemColors.Control
        Me.frOblData.Controls.AddRange(New System.Windows.Forms.Control() {Me.tbIssuer, Me.tbCustomer, Me.tbDistrict, Me.tbDate, Me.lblIssuer, Me.lblCustomer, Me.lblDistrict, Me.lblDate})
        Me.frOblData.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frOblData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frOblData.Location = New System.Drawing.Point(16, 72)
        Me.frOblData.Name = "frOblData"
        Me.frOblData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frOblData.Size = New System.Drawing.Size(593, 99)
        Me.frOblData.TabIndex = 17
        Me.frOblData.TabStop = False
        '
        'tbIssuer
        '
        Me.tbIssuer.AcceptsReturn = True
        Me.tbIssuer.AutoSize = False
        Me.tbIssuer.BackColor = System.Drawing.SystemColors.Window
        Me.tbIssuer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbIssuer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbIssuer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIssuer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbIssuer.Location = New System.Drawing.Point(422, 59)
        Me.tbIssuer.MaxLength = 0
        Me.tbIssuer.Name = "tbIssuer"
        Me.tbIssuer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbIssuer.Size = New System.Drawing.Size(164, 30)
        Me.tbIssuer.TabIndex = 2
        Me.tbIssuer.Text = ""
        '
        'tbCustomer
        '
        Me.tbCustomer.AcceptsReturn = True
        Me.tbCustomer.AutoSize = False
        Me.tbCustomer.BackColor = System.Drawing.SystemColors.Window
        Me.tbCustomer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCustomer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbCustomer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCustomer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCustomer.Location = New System.Drawing.Point(422, 23)
        Me.tbCustomer.MaxLength = 0
        Me.tbCustomer.Name = "tbCustomer"
        Me.tbCustomer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbCustomer.Size = New System.Drawing.Size(164, 30)
        Me.tbCustomer.TabIndex = 1
        Me.tbCustomer.Text = ""
        '
        'tbDistrict
        '
        Me.tbDistrict.AcceptsReturn = True
        Me.tbDistrict.AutoSize = False
        Me.tbDistrict.BackColor = System.Drawing.SystemColors.Window
        Me.tbDistrict.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDistrict.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDistrict.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDistrict.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDistrict.Location = New System.Drawing.Point(151, 59)
        Me.tbDistrict.MaxLength = 0
        Me.tbDistrict.Name = "tbDistrict"
        Me.tbDistrict.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDistrict.Size = New System.Drawing.Size(117, 30)
        Me.tbDistrict.TabIndex = 0
        Me.tbDistrict.Text = ""
        '
        'tbDate
        '
        Me.tbDate.AcceptsReturn = True
        Me.tbDate.AutoSize = False
        Me.tbDate.BackColor = System.Drawing.SystemColors.Window
        Me.tbDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDate.Location = New System.Drawing.Point(150, 22)
        Me.tbDate.MaxLength = 0
        Me.tbDate.Name = "tbDate"
        Me.tbDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDate.Size = New System.Drawing.Size(118, 30)
        Me.tbDate.TabIndex = 20
        Me.tbDate.Text = ""
        '
        'lblIssuer
        '
        Me.lblIssuer.BackColor = System.Drawing.SystemColors.Window
        Me.lblIssuer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIssuer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIssuer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIssuer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIssuer.Location = New System.Drawing.Point(282, 59)
        Me.lblIssuer.Name = "lblIssuer"
        Me.lblIssuer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIssuer.Size = New System.Drawing.Size(140, 30)
        Me.lblIssuer.TabIndex = 16
        Me.lblIssuer.Text = "lblIssuer"
        '
        'lblCustomer
        '
        Me.lblCustomer.BackColor = System.Drawing.SystemColors.Window
        Me.lblCustomer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCustomer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCustomer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblCustomer.Location = New System.Drawing.Point(282, 23)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCustomer.Size = New System.Drawing.Size(140, 30)
        Me.lblCustomer.TabIndex = 22
        Me.lblCustomer.Text = "lblCustomer"
        '
        'lblDistrict
        '
        Me.lblDistrict.BackColor = System.Drawing.SystemColors.Window
        Me.lblDistrict.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDistrict.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDistrict.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistrict.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDistrict.Location = New System.Drawing.Point(11, 59)
        Me.lblDistrict.Name = "lblDistrict"
        Me.lblDistrict.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDistrict.Size = New System.Drawing.Size(140, 30)
        Me.lblDistrict.TabIndex = 21
        Me.lblDistrict.Text = "lblDistrict"
        '
        'lblDate
        '
        Me.lblDate.BackColor = System.Drawing.SystemColors.Window
        Me.lblDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDate.Location = New System.Drawing.Point(10, 22)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDate.Size = New System.Drawing.Size(140, 30)
        Me.lblDate.TabIndex = 19
        Me.lblDate.Text = "lblDate"
        '
        'frVehicle
        '
        Me.frVehicle.BackColor = System.Drawing.SystemColors.Control
        Me.frVehicle.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkPilot, Me.chkRvent, Me.chkLKV, Me.tbChassino, Me.tbRegNo, Me.lblChassino, Me.lblRegNo})
        Me.frVehicle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frVehicle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frVehicle.Location = New System.Drawing.Point(16, 176)
        Me.frVehicle.Name = "frVehicle"
        Me.frVehicle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frVehicle.Size = New System.Drawing.Size(244, 210)
        Me.frVehicle.TabIndex = 13
        Me.frVehicle.TabStop = False
        Me.frVehicle.Text = "frVehicle"
        '
        'chkPilot
        '
        Me.chkPilot.BackColor = System.Drawing.SystemColors.Control
        Me.chkPilot.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPilot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPilot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkPilot.Location = New System.Drawing.Point(12, 174)
        Me.chkPilot.Name = "chkPilot"
        Me.chkPilot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPilot.Size = New System.Drawing.Size(211, 28)
        Me.chkPilot.TabIndex = 7
        Me.chkPilot.Text = "chkPilot"
        '
        'chkRvent
        '
        Me.chkRvent.BackColor = System.Drawing.SystemColors.Control
        Me.chkRvent.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRvent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRvent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkRvent.Location = New System.Drawing.Point(12, 132)
        Me.chkRvent.Name = "chkRvent"
        Me.chkRvent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRvent.Size = New System.Drawing.Size(215, 31)
        Me.chkRvent.TabIndex = 6
        Me.chkRvent.Text = "chkRvent"
        '
        'chkLKV
        '
        Me.chkLKV.BackColor = System.Drawing.SystemColors.Control
        Me.chkLKV.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLKV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLKV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkLKV.Location = New System.Drawing.Point(12, 94)
        Me.chkLKV.Name = "chkLKV"
        Me.chkLKV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLKV.Size = New System.Drawing.Size(214, 29)
        Me.chkLKV.TabIndex = 5
        Me.chkLKV.Text = "chkLKV"
        '
        'tbChassino
        '
        Me.tbChassino.AcceptsReturn = True
        Me.tbChassino.AutoSize = False
        Me.tbChassino.BackColor = System.Drawing.SystemColors.Window
        Me.tbChassino.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbChassino.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbChassino.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbChassino.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbChassino.Location = New System.Drawing.Point(147, 56)
        Me.tbChassino.MaxLength = 0
        Me.tbChassino.Name = "tbChassino"
        Me.tbChassino.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbChassino.Size = New System.Drawing.Size(87, 30)
        Me.tbChassino.TabIndex = 4
        Me.tbChassino.Text = ""
        '
        'tbRegNo
        '
        Me.tbRegNo.AcceptsReturn = True
        Me.tbRegNo.AutoSize = False
        Me.tbRegNo.BackColor = System.Drawing.SystemColors.Window
        Me.tbRegNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbRegNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRegNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRegNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRegNo.Location = New System.Drawing.Point(147, 22)
        Me.tbRegNo.MaxLength = 0
        Me.tbRegNo.Name = "tbRegNo"
        Me.tbRegNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRegNo.Size = New System.Drawing.Size(87, 30)
        Me.tbRegNo.TabIndex = 3
        Me.tbRegNo.Text = ""
        '
        'lblChassino
        '
        Me.lblChassino.BackColor = System.Drawing.SystemColors.Window
        Me.lblChassino.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblChassino.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChassino.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChassino.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChassino.Location = New System.Drawing.Point(7, 56)
        Me.lblChassino.Name = "lblChassino"
        Me.lblChassino.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChassino.Size = New System.Drawing.Size(140, 30)
        Me.lblChassino.TabIndex = 15
        Me.lblChassino.Text = "lblChassino"
        '
        'lblRegNo
        '
        Me.lblRegNo.BackColor = System.Drawing.SystemColors.Window
        Me.lblRegNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRegNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRegNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRegNo.Location = New System.Drawing.Point(7, 22)
        Me.lblRegNo.Name = "lblRegNo"
        Me.lblRegNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRegNo.Size = New System.Drawing.Size(140, 30)
        Me.lblRegNo.TabIndex = 14
        Me.lblRegNo.Text = "lblRegNo"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(16, 392)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(456, 52)
        Me.lblInfo.TabIndex = 18
        Me.lblInfo.Text = "lblInfo"
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(19, 9)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(589, 52)
        Me.lblHeader.TabIndex = 12
        Me.lblHeader.Text = "lblHeader"
        '
        'frmBrakeSpec
        '
        Me.AcceptButton = Me.cmdPrint
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(634, 456)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdPrint, Me.cmdExit, Me.frTrailer, Me.frOblData, Me.frVehicle, Me.lblInfo, Me.lblHeader})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(188, 287)
        Me.Name = "frmBrakeSpec"
        Me.frTrailer.ResumeLayout(False)
        Me.frOblData.ResumeLayout(False)
        Me.frVehicle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
