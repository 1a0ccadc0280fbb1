Partial Friend Class frmRegDescr
	Inherits System.Windows.Forms.Form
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
	Public WithEvents tbRegNo As System.Windows.Forms.TextBox
	Public WithEvents tbDescrip As System.Windows.Forms.TextBox
	Public WithEvents tbChassino As System.Windows.Forms.TextBox
	Public WithEvents chkLKV As System.Windows.Forms.CheckBox
	Public WithEvents chkRvent As System.Windows.Forms.CheckBox
	Public WithEvents chkPilot As System.Windows.Forms.CheckBox
	Public WithEvents lblRegNo As System.Windows.Forms.Label
	Public WithEvents lblDescrip As System.Windows.Forms.Label
	Public WithEvents lblChassino As System.Windows.Forms.Label
	Public WithEvents frVehicle As System.Windows.Forms.GroupBox
	Public WithEvents tbDate As System.Windows.Forms.TextBox
	Public WithEvents tbDistrict As System.Windows.Forms.TextBox
	Public WithEvents tbCustomer As System.Windows.Forms.TextBox
	Public WithEvents tbIssuer As System.Windows.Forms.TextBox
	Public WithEvents lblDate As System.Windows.Forms.Label
	Public WithEvents lblDistrict As System.Windows.Forms.Label
	Public WithEvents lblCustomer As System.Windows.Forms.Label
	Public WithEvents lblIssuer As System.Windows.Forms.Label
	Public WithEvents frOblData As System.Windows.Forms.GroupBox
	Public WithEvents tbDescripTra As System.Windows.Forms.TextBox
	Public WithEvents tbRegNoTra As System.Windows.Forms.TextBox
	Public WithEvents chkLKVTra As System.Windows.Forms.CheckBox
	Public WithEvents tbChassinoTra As System.Windows.Forms.TextBox
	Public WithEvents lblDescripTra As System.Windows.Forms.Label
	Public WithEvents lblChassinoTra As System.Windows.Forms.Label
	Public WithEvents lblRegNoTra As System.Windows.Forms.Label
	Public WithEvents frTrailer As System.Windows.Forms.GroupBox
	Public WithEvents fraMessage1 As System.Windows.Forms.GroupBox
	Public WithEvents cmdContinue As System.Windows.Forms.Button
    Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents fraMessage2 As System.Windows.Forms.GroupBox
    Public WithEvents lblHeader As System.Windows.Forms.Label
    Public WithEvents lblInfo As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.frVehicle = New System.Windows.Forms.GroupBox()
        Me.tbRegNo = New System.Windows.Forms.TextBox()
        Me.tbDescrip = New System.Windows.Forms.TextBox()
        Me.tbChassino = New System.Windows.Forms.TextBox()
        Me.chkLKV = New System.Windows.Forms.CheckBox()
        Me.chkRvent = New System.Windows.Forms.CheckBox()
        Me.chkPilot = New System.Windows.Forms.CheckBox()
        Me.lblRegNo = New System.Windows.Forms.Label()
        Me.lblDescrip = New System.Windows.Forms.Label()
        Me.lblChassino = New System.Windows.Forms.Label()
        Me.frOblData = New System.Windows.Forms.GroupBox()
        Me.tbDate = New System.Windows.Forms.TextBox()
        Me.tbDistrict = New System.Windows.Forms.TextBox()
        Me.tbCustomer = New System.Windows.Forms.TextBox()
        Me.tbIssuer = New System.Windows.Forms.TextBox()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblDistrict = New System.Windows.Forms.Label()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.lblIssuer = New System.Windows.Forms.Label()
        Me.frTrailer = New System.Windows.Forms.GroupBox()
        Me.tbDescripTra = New System.Windows.Forms.TextBox()
        Me.tbRegNoTra = New System.Windows.Forms.TextBox()
        Me.chkLKVTra = New System.Windows.Forms.CheckBox()
        Me.tbChassinoTra = New System.Windows.Forms.TextBox()
        Me.lblDescripTra = New System.Windows.Forms.Label()
        Me.lblChassinoTra = New System.Windows.Forms.Label()
        Me.lblRegNoTra = New System.Windows.Forms.Label()
        Me.fraMessage1 = New System.Windows.Forms.GroupBox()
        Me.cmdContinue = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.fraMessage2 = New System.Windows.Forms.GroupBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.frVehicle.SuspendLayout()
        Me.frOblData.SuspendLayout()
        Me.frTrailer.SuspendLayout()
        Me.SuspendLayout()
        '
        'frVehicle
        '
        Me.frVehicle.BackColor = System.Drawing.SystemColors.Control
        Me.frVehicle.Controls.AddRange(New System.Windows.Forms.Control() {Me.tbRegNo, Me.tbDescrip, Me.tbChassino, Me.chkLKV, Me.chkRvent, Me.chkPilot, Me.lblRegNo, Me.lblDescrip, Me.lblChassino})
        Me.frVehicle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frVehicle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frVehicle.Location = New System.Drawing.Point(16, 184)
        Me.frVehicle.Name = "frVehicle"
        Me.frVehicle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frVehicle.Size = New System.Drawing.Size(289, 161)
        Me.frVehicle.TabIndex = 31
        Me.frVehicle.TabStop = False
        Me.frVehicle.Text = "frVehicle"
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
        Me.tbRegNo.Size = New System.Drawing.Size(134, 30)
        Me.tbRegNo.TabIndex = 4
        Me.tbRegNo.Text = ""
        '
        'tbDescrip
        '
        Me.tbDescrip.AcceptsReturn = True
        Me.tbDescrip.AutoSize = False
        Me.tbDescrip.BackColor = System.Drawing.SystemColors.Window
        Me.tbDescrip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDescrip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDescrip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDescrip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDescrip.Location = New System.Drawing.Point(96, 90)
        Me.tbDescrip.MaxLength = 0
        Me.tbDescrip.Name = "tbDescrip"
        Me.tbDescrip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDescrip.Size = New System.Drawing.Size(185, 30)
        Me.tbDescrip.TabIndex = 6
        Me.tbDescrip.Text = ""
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
        Me.tbChassino.Size = New System.Drawing.Size(134, 30)
        Me.tbChassino.TabIndex = 5
        Me.tbChassino.Text = ""
        '
        'chkLKV
        '
        Me.chkLKV.BackColor = System.Drawing.SystemColors.Control
        Me.chkLKV.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLKV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLKV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkLKV.Location = New System.Drawing.Point(7, 128)
        Me.chkLKV.Name = "chkLKV"
        Me.chkLKV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLKV.Size = New System.Drawing.Size(97, 21)
        Me.chkLKV.TabIndex = 7
        Me.chkLKV.Text = "chkLKV"
        '
        'chkRvent
        '
        Me.chkRvent.BackColor = System.Drawing.SystemColors.Control
        Me.chkRvent.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRvent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRvent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkRvent.Location = New System.Drawing.Point(104, 128)
        Me.chkRvent.Name = "chkRvent"
        Me.chkRvent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRvent.Size = New System.Drawing.Size(111, 23)
        Me.chkRvent.TabIndex = 8
        Me.chkRvent.Text = "chkRvent"
        '
        'chkPilot
        '
        Me.chkPilot.BackColor = System.Drawing.SystemColors.Control
        Me.chkPilot.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPilot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPilot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkPilot.Location = New System.Drawing.Point(216, 128)
        Me.chkPilot.Name = "chkPilot"
        Me.chkPilot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPilot.Size = New System.Drawing.Size(69, 20)
        Me.chkPilot.TabIndex = 9
        Me.chkPilot.Text = "chkPilot"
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
        Me.lblRegNo.TabIndex = 17
        Me.lblRegNo.Text = "lblRegNo"
        '
        'lblDescrip
        '
        Me.lblDescrip.BackColor = System.Drawing.SystemColors.Window
        Me.lblDescrip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDescrip.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDescrip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDescrip.Location = New System.Drawing.Point(7, 90)
        Me.lblDescrip.Name = "lblDescrip"
        Me.lblDescrip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDescrip.Size = New System.Drawing.Size(89, 30)
        Me.lblDescrip.TabIndex = 21
        Me.lblDescrip.Text = "lblDescrip"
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
        Me.lblChassino.TabIndex = 32
        Me.lblChassino.Text = "lblChassino"
        '
        'frOblData
        '
        Me.frOblData.BackColor = System.Drawing.SystemColors.Control
        Me.frOblData.Controls.AddRange(New System.Windows.Forms.Control() {Me.tbDate, Me.tbDistrict, Me.tbCustomer, Me.tbIssuer, Me.lblDate, Me.lblDistrict, Me.lblCustomer, Me.lblIssuer})
        Me.frOblData.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frOblData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frOblData.Location = New System.Drawing.Point(16, 80)
        Me.frOblData.Name = "frOblData"
        Me.frOblData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frOblData.Size = New System.Drawing.Size(593, 99)
        Me.frOblData.TabIndex = 26
        Me.frOblData.TabStop = False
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
        Me.tbDate.TabIndex = 0
        Me.tbDate.Text = ""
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
        Me.tbDistrict.Location = New System.Drawing.Point(150, 59)
        Me.tbDistrict.MaxLength = 0
        Me.tbDistrict.Name = "tbDistrict"
        Me.tbDistrict.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDistrict.Size = New System.Drawing.Size(118, 30)
        Me.tbDistrict.TabIndex = 1
        Me.tbDistrict.Text = ""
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
        Me.tbCustomer.TabIndex = 2
        Me.tbCustomer.Text = ""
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
        Me.tbIssuer.TabIndex = 3
        Me.tbIssuer.Text = ""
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
        Me.lblDate.TabIndex = 30
        Me.lblDate.Text = "lblDate"
        '
        'lblDistrict
        '
        Me.lblDistrict.BackColor = System.Drawing.SystemColors.Window
        Me.lblDistrict.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDistrict.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDistrict.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistrict.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDistrict.Location = New System.Drawing.Point(10, 59)
        Me.lblDistrict.Name = "lblDistrict"
        Me.lblDistrict.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDistrict.Size = New System.Drawing.Size(140, 30)
        Me.lblDistrict.TabIndex = 29
        Me.lblDistrict.Text = "lblDistrict"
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
        Me.lblCustomer.TabIndex = 28
        Me.lblCustomer.Text = "lblCustomer"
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
        Me.lblIssuer.TabIndex = 27
        Me.lblIssuer.Text = "lblIssuer"
        '
        'frTrailer
        '
        Me.frTrailer.BackColor = System.Drawing.SystemColors.Control
        Me.frTrailer.Controls.AddRange(New System.Windows.Forms.Control() {Me.tbDescripTra, Me.tbRegNoTra, Me.chkLKVTra, Me.tbChassinoTra, Me.lblDescripTra, Me.lblChassinoTra, Me.lblRegNoTra})
        Me.frTrailer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frTrailer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frTrailer.Location = New System.Drawing.Point(320, 184)
        Me.frTrailer.Name = "frTrailer"
        Me.frTrailer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frTrailer.Size = New System.Drawing.Size(289, 161)
        Me.frTrailer.TabIndex = 23
        Me.frTrailer.TabStop = False
        Me.frTrailer.Text = "frTrailer"
        '
        'tbDescripTra
        '
        Me.tbDescripTra.AcceptsReturn = True
        Me.tbDescripTra.AutoSize = False
        Me.tbDescripTra.BackColor = System.Drawing.SystemColors.Window
        Me.tbDescripTra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDescripTra.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDescripTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDescripTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDescripTra.Location = New System.Drawing.Point(96, 90)
        Me.tbDescripTra.MaxLength = 0
        Me.tbDescripTra.Name = "tbDescripTra"
        Me.tbDescripTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDescripTra.Size = New System.Drawing.Size(185, 30)
        Me.tbDescripTra.TabIndex = 12
        Me.tbDescripTra.Text = ""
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
        Me.tbRegNoTra.Size = New System.Drawing.Size(134, 30)
        Me.tbRegNoTra.TabIndex = 10
        Me.tbRegNoTra.Text = ""
        '
        'chkLKVTra
        '
        Me.chkLKVTra.BackColor = System.Drawing.SystemColors.Control
        Me.chkLKVTra.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLKVTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLKVTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkLKVTra.Location = New System.Drawing.Point(7, 128)
        Me.chkLKVTra.Name = "chkLKVTra"
        Me.chkLKVTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLKVTra.Size = New System.Drawing.Size(94, 20)
        Me.chkLKVTra.TabIndex = 13
        Me.chkLKVTra.Text = "chkLKVTra"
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
        Me.tbChassinoTra.Location = New System.Drawing.Point(147, 56)
        Me.tbChassinoTra.MaxLength = 0
        Me.tbChassinoTra.Name = "tbChassinoTra"
        Me.tbChassinoTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbChassinoTra.Size = New System.Drawing.Size(134, 30)
        Me.tbChassinoTra.TabIndex = 11
        Me.tbChassinoTra.Text = ""
        '
        'lblDescripTra
        '
        Me.lblDescripTra.BackColor = System.Drawing.SystemColors.Window
        Me.lblDescripTra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDescripTra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDescripTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescripTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDescripTra.Location = New System.Drawing.Point(7, 90)
        Me.lblDescripTra.Name = "lblDescripTra"
        Me.lblDescripTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDescripTra.Size = New System.Drawing.Size(89, 30)
        Me.lblDescripTra.TabIndex = 22
        Me.lblDescripTra.Text = "lblDescripTra"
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
        Me.lblChassinoTra.TabIndex = 25
        Me.lblChassinoTra.Text = "lblChassinoTra"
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
        Me.lblRegNoTra.TabIndex = 24
        Me.lblRegNoTra.Text = "lblRegNoTra"
        '
        'fraMessage1
        '
        Me.fraMessage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fraMessage1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMessage1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraMessage1.Location = New System.Drawing.Point(8, 504)
        Me.fraMessage1.Name = "fraMessage1"
        Me.fraMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMessage1.Size = New System.Drawing.Size(118, 49)
        Me.fraMessage1.TabIndex = 19
        Me.fraMessage1.TabStop = False
        Me.fraMessage1.Text = "fraMessage1"
        Me.fraMessage1.Visible = False
        '
        'cmdContinue
        '
        Me.cmdContinue.BackColor = System.Drawing.SystemColors.Control
        Me.cmdContinue.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdContinue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdContinue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdContinue.Location = New System.Drawing.Point(320, 360)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdContinue.Size = New System.Drawing.Size(137, 41)
        Me.cmdContinue.TabIndex = 14
        Me.cmdContinue.Text = "cmdContinue"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(472, 360)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(137, 41)
        Me.cmdExit.TabIndex = 15
        Me.cmdExit.Text = "cmdExit"
        '
        'fraMessage2
        '
        Me.fraMessage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fraMessage2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMessage2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraMessage2.Location = New System.Drawing.Point(136, 504)
        Me.fraMessage2.Name = "fraMessage2"
        Me.fraMessage2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMessage2.Size = New System.Drawing.Size(153, 57)
        Me.fraMessage2.TabIndex = 16
        Me.fraMessage2.TabStop = False
        Me.fraMessage2.Text = "fraMessage2"
        Me.fraMessage2.Visible = False
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(18, 8)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(593, 57)
        Me.lblHeader.TabIndex = 18
        Me.lblHeader.Text = "lblHeader"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(16, 416)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(599, 33)
        Me.lblInfo.TabIndex = 20
        Me.lblInfo.Text = "lblInfo"
        '
        'frmRegDescr
        '
        Me.AcceptButton = Me.cmdContinue
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(632, 455)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.frVehicle, Me.frOblData, Me.frTrailer, Me.fraMessage1, Me.cmdContinue, Me.cmdExit, Me.fraMessage2, Me.lblHeader, Me.lblInfo})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(7, 26)
        Me.MinimizeBox = False
        Me.Name = "frmRegDescr"
        Me.frVehicle.ResumeLayout(False)
        Me.frOblData.ResumeLayout(False)
        Me.frTrailer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
