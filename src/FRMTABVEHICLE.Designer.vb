Option Strict Off
Option Explicit On
Partial Class frmTabVehicle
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
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.frBrake = New System.Windows.Forms.GroupBox()
        Me.lstBrDiam = New System.Windows.Forms.ListBox()
        Me.lstLever = New System.Windows.Forms.ListBox()
        Me.lstCyl = New System.Windows.Forms.ListBox()
        Me.lstAxle = New System.Windows.Forms.ListBox()
        Me.lstType = New System.Windows.Forms.ListBox()
        Me.lblLever = New System.Windows.Forms.Label()
        Me.lblCyl = New System.Windows.Forms.Label()
        Me.lblAxle = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblDiam = New System.Windows.Forms.Label()
        Me.lblMessage1 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.frNewData = New System.Windows.Forms.GroupBox()
        Me.tbLever = New System.Windows.Forms.TextBox()
        Me.tbCyl = New System.Windows.Forms.TextBox()
        Me.tbAxle = New System.Windows.Forms.TextBox()
        Me.tbType = New System.Windows.Forms.TextBox()
        Me.tbDiam = New System.Windows.Forms.TextBox()
        Me.lblNewLever = New System.Windows.Forms.Label()
        Me.lblNewCyl = New System.Windows.Forms.Label()
        Me.lblNewAxle = New System.Windows.Forms.Label()
        Me.lblNewType = New System.Windows.Forms.Label()
        Me.lblNewDiam = New System.Windows.Forms.Label()
        Me.lblMessage2 = New System.Windows.Forms.Label()
        Me.frDriver = New System.Windows.Forms.GroupBox()
        Me.lblDriver = New System.Windows.Forms.Label()
        Me.frProduct = New System.Windows.Forms.GroupBox()
        Me.lblProd = New System.Windows.Forms.Label()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.Frame2.SuspendLayout()
        Me.frBrake.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.frNewData.SuspendLayout()
        Me.frDriver.SuspendLayout()
        Me.frProduct.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.frBrake)
        Me.Frame2.Controls.Add(Me.lblMessage1)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame2.Location = New System.Drawing.Point(10, 64)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(625, 177)
        Me.Frame2.TabIndex = 35
        Me.Frame2.TabStop = False
        '
        'frBrake
        '
        Me.frBrake.BackColor = System.Drawing.SystemColors.Control
        Me.frBrake.Controls.Add(Me.lstBrDiam)
        Me.frBrake.Controls.Add(Me.lblLever)
        Me.frBrake.Controls.Add(Me.lblCyl)
        Me.frBrake.Controls.Add(Me.lblAxle)
        Me.frBrake.Controls.Add(Me.lblType)
        Me.frBrake.Controls.Add(Me.lblDiam)
        Me.frBrake.Controls.Add(Me.lstLever)
        Me.frBrake.Controls.Add(Me.lstCyl)
        Me.frBrake.Controls.Add(Me.lstAxle)
        Me.frBrake.Controls.Add(Me.lstType)
        Me.frBrake.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frBrake.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frBrake.Location = New System.Drawing.Point(8, 48)
        Me.frBrake.Name = "frBrake"
        Me.frBrake.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frBrake.Size = New System.Drawing.Size(611, 121)
        Me.frBrake.TabIndex = 11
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
        Me.lstBrDiam.Location = New System.Drawing.Point(527, 48)
        Me.lstBrDiam.Name = "lstBrDiam"
        Me.lstBrDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstBrDiam.Size = New System.Drawing.Size(75, 58)
        Me.lstBrDiam.TabIndex = 0
        '
        'lstLever
        '
        Me.lstLever.BackColor = System.Drawing.SystemColors.Window
        Me.lstLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstLever.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstLever.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstLever.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstLever.ItemHeight = 14
        Me.lstLever.Location = New System.Drawing.Point(448, 48)
        Me.lstLever.Name = "lstLever"
        Me.lstLever.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstLever.Size = New System.Drawing.Size(92, 58)
        Me.lstLever.TabIndex = 14
        '
        'lstCyl
        '
        Me.lstCyl.BackColor = System.Drawing.SystemColors.Window
        Me.lstCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstCyl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstCyl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCyl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstCyl.ItemHeight = 14
        Me.lstCyl.Location = New System.Drawing.Point(369, 48)
        Me.lstCyl.Name = "lstCyl"
        Me.lstCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstCyl.Size = New System.Drawing.Size(100, 58)
        Me.lstCyl.TabIndex = 17
        '
        'lstAxle
        '
        Me.lstAxle.BackColor = System.Drawing.SystemColors.Window
        Me.lstAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstAxle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstAxle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstAxle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstAxle.ItemHeight = 14
        Me.lstAxle.Location = New System.Drawing.Point(96, 48)
        Me.lstAxle.Name = "lstAxle"
        Me.lstAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstAxle.Size = New System.Drawing.Size(318, 58)
        Me.lstAxle.TabIndex = 20
        '
        'lstType
        '
        Me.lstType.BackColor = System.Drawing.SystemColors.Window
        Me.lstType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstType.ItemHeight = 14
        Me.lstType.Location = New System.Drawing.Point(9, 48)
        Me.lstType.Name = "lstType"
        Me.lstType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstType.Size = New System.Drawing.Size(118, 58)
        Me.lstType.TabIndex = 21
        '
        'lblLever
        '
        Me.lblLever.BackColor = System.Drawing.SystemColors.Window
        Me.lblLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLever.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLever.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLever.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLever.Location = New System.Drawing.Point(448, 24)
        Me.lblLever.Name = "lblLever"
        Me.lblLever.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLever.Size = New System.Drawing.Size(80, 25)
        Me.lblLever.TabIndex = 22
        Me.lblLever.Text = "lblLever"
        '
        'lblCyl
        '
        Me.lblCyl.BackColor = System.Drawing.SystemColors.Window
        Me.lblCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCyl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCyl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCyl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblCyl.Location = New System.Drawing.Point(369, 24)
        Me.lblCyl.Name = "lblCyl"
        Me.lblCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCyl.Size = New System.Drawing.Size(80, 25)
        Me.lblCyl.TabIndex = 23
        Me.lblCyl.Text = "lblCyl"
        '
        'lblAxle
        '
        Me.lblAxle.BackColor = System.Drawing.SystemColors.Window
        Me.lblAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAxle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAxle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAxle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblAxle.Location = New System.Drawing.Point(96, 24)
        Me.lblAxle.Name = "lblAxle"
        Me.lblAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAxle.Size = New System.Drawing.Size(274, 25)
        Me.lblAxle.TabIndex = 24
        Me.lblAxle.Text = "lblAxle"
        '
        'lblType
        '
        Me.lblType.BackColor = System.Drawing.SystemColors.Window
        Me.lblType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblType.Location = New System.Drawing.Point(9, 24)
        Me.lblType.Name = "lblType"
        Me.lblType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblType.Size = New System.Drawing.Size(94, 25)
        Me.lblType.TabIndex = 25
        Me.lblType.Text = "lblType"
        '
        'lblDiam
        '
        Me.lblDiam.BackColor = System.Drawing.SystemColors.Window
        Me.lblDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDiam.Location = New System.Drawing.Point(527, 24)
        Me.lblDiam.Name = "lblDiam"
        Me.lblDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDiam.Size = New System.Drawing.Size(75, 25)
        Me.lblDiam.TabIndex = 26
        Me.lblDiam.Text = "lblDiam"
        '
        'lblMessage1
        '
        Me.lblMessage1.BackColor = System.Drawing.SystemColors.Control
        Me.lblMessage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMessage1.Location = New System.Drawing.Point(8, 16)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage1.Size = New System.Drawing.Size(610, 32)
        Me.lblMessage1.TabIndex = 36
        Me.lblMessage1.Text = "lblMessage1"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.frNewData)
        Me.Frame1.Controls.Add(Me.lblMessage2)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame1.Location = New System.Drawing.Point(10, 240)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(457, 201)
        Me.Frame1.TabIndex = 27
        Me.Frame1.TabStop = False
        '
        'frNewData
        '
        Me.frNewData.BackColor = System.Drawing.SystemColors.Control
        Me.frNewData.Controls.Add(Me.tbLever)
        Me.frNewData.Controls.Add(Me.tbCyl)
        Me.frNewData.Controls.Add(Me.tbAxle)
        Me.frNewData.Controls.Add(Me.tbType)
        Me.frNewData.Controls.Add(Me.tbDiam)
        Me.frNewData.Controls.Add(Me.lblNewLever)
        Me.frNewData.Controls.Add(Me.lblNewCyl)
        Me.frNewData.Controls.Add(Me.lblNewAxle)
        Me.frNewData.Controls.Add(Me.lblNewType)
        Me.frNewData.Controls.Add(Me.lblNewDiam)
        Me.frNewData.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frNewData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frNewData.Location = New System.Drawing.Point(8, 48)
        Me.frNewData.Name = "frNewData"
        Me.frNewData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frNewData.Size = New System.Drawing.Size(443, 149)
        Me.frNewData.TabIndex = 29
        Me.frNewData.TabStop = False
        Me.frNewData.Text = "frNewData"
        '
        'tbLever
        '
        Me.tbLever.AcceptsReturn = True
        Me.tbLever.AutoSize = False
        Me.tbLever.BackColor = System.Drawing.SystemColors.Window
        Me.tbLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbLever.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLever.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLever.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLever.Location = New System.Drawing.Point(112, 96)
        Me.tbLever.MaxLength = 0
        Me.tbLever.Name = "tbLever"
        Me.tbLever.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLever.Size = New System.Drawing.Size(321, 23)
        Me.tbLever.TabIndex = 4
        Me.tbLever.Text = ""
        '
        'tbCyl
        '
        Me.tbCyl.AcceptsReturn = True
        Me.tbCyl.AutoSize = False
        Me.tbCyl.BackColor = System.Drawing.SystemColors.Window
        Me.tbCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCyl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbCyl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCyl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCyl.Location = New System.Drawing.Point(112, 72)
        Me.tbCyl.MaxLength = 0
        Me.tbCyl.Name = "tbCyl"
        Me.tbCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbCyl.Size = New System.Drawing.Size(321, 23)
        Me.tbCyl.TabIndex = 3
        Me.tbCyl.Text = ""
        '
        'tbAxle
        '
        Me.tbAxle.AcceptsReturn = True
        Me.tbAxle.AutoSize = False
        Me.tbAxle.BackColor = System.Drawing.SystemColors.Window
        Me.tbAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAxle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAxle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAxle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAxle.Location = New System.Drawing.Point(112, 48)
        Me.tbAxle.MaxLength = 0
        Me.tbAxle.Name = "tbAxle"
        Me.tbAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAxle.Size = New System.Drawing.Size(321, 23)
        Me.tbAxle.TabIndex = 2
        Me.tbAxle.Text = ""
        '
        'tbType
        '
        Me.tbType.AcceptsReturn = True
        Me.tbType.AutoSize = False
        Me.tbType.BackColor = System.Drawing.SystemColors.Window
        Me.tbType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbType.Location = New System.Drawing.Point(112, 24)
        Me.tbType.MaxLength = 0
        Me.tbType.Name = "tbType"
        Me.tbType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbType.Size = New System.Drawing.Size(321, 23)
        Me.tbType.TabIndex = 1
        Me.tbType.Text = ""
        '
        'tbDiam
        '
        Me.tbDiam.AcceptsReturn = True
        Me.tbDiam.AutoSize = False
        Me.tbDiam.BackColor = System.Drawing.SystemColors.Window
        Me.tbDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDiam.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDiam.Location = New System.Drawing.Point(112, 120)
        Me.tbDiam.MaxLength = 0
        Me.tbDiam.Name = "tbDiam"
        Me.tbDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDiam.Size = New System.Drawing.Size(321, 23)
        Me.tbDiam.TabIndex = 5
        Me.tbDiam.Text = ""
        '
        'lblNewLever
        '
        Me.lblNewLever.BackColor = System.Drawing.SystemColors.Window
        Me.lblNewLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNewLever.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNewLever.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewLever.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNewLever.Location = New System.Drawing.Point(8, 96)
        Me.lblNewLever.Name = "lblNewLever"
        Me.lblNewLever.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNewLever.Size = New System.Drawing.Size(97, 23)
        Me.lblNewLever.TabIndex = 34
        Me.lblNewLever.Text = "lblNewLever"
        '
        'lblNewCyl
        '
        Me.lblNewCyl.BackColor = System.Drawing.SystemColors.Window
        Me.lblNewCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNewCyl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNewCyl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewCyl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNewCyl.Location = New System.Drawing.Point(8, 72)
        Me.lblNewCyl.Name = "lblNewCyl"
        Me.lblNewCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNewCyl.Size = New System.Drawing.Size(97, 23)
        Me.lblNewCyl.TabIndex = 33
        Me.lblNewCyl.Text = "lblNewCyl"
        '
        'lblNewAxle
        '
        Me.lblNewAxle.BackColor = System.Drawing.SystemColors.Window
        Me.lblNewAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNewAxle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNewAxle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewAxle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNewAxle.Location = New System.Drawing.Point(8, 48)
        Me.lblNewAxle.Name = "lblNewAxle"
        Me.lblNewAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNewAxle.Size = New System.Drawing.Size(97, 23)
        Me.lblNewAxle.TabIndex = 32
        Me.lblNewAxle.Text = "lblNewAxle"
        '
        'lblNewType
        '
        Me.lblNewType.BackColor = System.Drawing.SystemColors.Window
        Me.lblNewType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNewType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNewType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNewType.Location = New System.Drawing.Point(8, 24)
        Me.lblNewType.Name = "lblNewType"
        Me.lblNewType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNewType.Size = New System.Drawing.Size(97, 23)
        Me.lblNewType.TabIndex = 31
        Me.lblNewType.Text = "lblNewType"
        '
        'lblNewDiam
        '
        Me.lblNewDiam.BackColor = System.Drawing.SystemColors.Window
        Me.lblNewDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNewDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNewDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNewDiam.Location = New System.Drawing.Point(8, 120)
        Me.lblNewDiam.Name = "lblNewDiam"
        Me.lblNewDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNewDiam.Size = New System.Drawing.Size(97, 23)
        Me.lblNewDiam.TabIndex = 30
        Me.lblNewDiam.Text = "lblNewDiam"
        '
        'lblMessage2
        '
        Me.lblMessage2.BackColor = System.Drawing.SystemColors.Control
        Me.lblMessage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMessage2.Location = New System.Drawing.Point(8, 16)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage2.Size = New System.Drawing.Size(442, 25)
        Me.lblMessage2.TabIndex = 28
        Me.lblMessage2.Text = "lblMessage2"
        '
        'frDriver
        '
        Me.frDriver.BackColor = System.Drawing.SystemColors.Control
        Me.frDriver.Controls.Add(Me.lblDriver)
        Me.frDriver.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frDriver.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frDriver.Location = New System.Drawing.Point(517, 8)
        Me.frDriver.Name = "frDriver"
        Me.frDriver.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frDriver.Size = New System.Drawing.Size(117, 49)
        Me.frDriver.TabIndex = 9
        Me.frDriver.TabStop = False
        Me.frDriver.Text = "frDriver"
        '
        'lblDriver
        '
        Me.lblDriver.BackColor = System.Drawing.SystemColors.Window
        Me.lblDriver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDriver.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDriver.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDriver.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDriver.Location = New System.Drawing.Point(0, 24)
        Me.lblDriver.Name = "lblDriver"
        Me.lblDriver.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDriver.Size = New System.Drawing.Size(117, 25)
        Me.lblDriver.TabIndex = 10
        Me.lblDriver.Text = "lblDriver"
        '
        'frProduct
        '
        Me.frProduct.BackColor = System.Drawing.SystemColors.Control
        Me.frProduct.Controls.Add(Me.lblProd)
        Me.frProduct.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frProduct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frProduct.Location = New System.Drawing.Point(421, 8)
        Me.frProduct.Name = "frProduct"
        Me.frProduct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frProduct.Size = New System.Drawing.Size(100, 49)
        Me.frProduct.TabIndex = 15
        Me.frProduct.TabStop = False
        Me.frProduct.Text = "frProduct"
        '
        'lblProd
        '
        Me.lblProd.BackColor = System.Drawing.SystemColors.Window
        Me.lblProd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblProd.Location = New System.Drawing.Point(0, 24)
        Me.lblProd.Name = "lblProd"
        Me.lblProd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProd.Size = New System.Drawing.Size(97, 25)
        Me.lblProd.TabIndex = 16
        Me.lblProd.Text = "lblProd"
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDelete.Location = New System.Drawing.Point(488, 296)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDelete.Size = New System.Drawing.Size(137, 43)
        Me.cmdDelete.TabIndex = 7
        Me.cmdDelete.Text = "cmdDelete"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(488, 392)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(137, 43)
        Me.cmdExit.TabIndex = 8
        Me.cmdExit.Text = "cmdExit"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'cmdAdd
        '
        Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAdd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAdd.Location = New System.Drawing.Point(488, 344)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAdd.Size = New System.Drawing.Size(137, 41)
        Me.cmdAdd.TabIndex = 6
        Me.cmdAdd.Text = "cmdAdd"
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(8, 7)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(409, 51)
        Me.lblHeader.TabIndex = 18
        Me.lblHeader.Text = "lblHeader"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(9, 444)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(614, 27)
        Me.lblInfo.TabIndex = 19
        Me.lblInfo.Text = "lblInfo"
        '
        'frmTabVehicle
        '
        Me.AcceptButton = Me.cmdDelete
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(648, 472)
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.frDriver)
        Me.Controls.Add(Me.frProduct)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.lblInfo)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(76, 59)
        Me.MinimizeBox = False
        Me.Name = "frmTabVehicle"
        Me.Frame2.ResumeLayout(False)
        Me.frBrake.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.frNewData.ResumeLayout(False)
        Me.frDriver.ResumeLayout(False)
        Me.frProduct.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents lstBrDiam As System.Windows.Forms.ListBox
    Public WithEvents lstLever As System.Windows.Forms.ListBox
    Public WithEvents lstCyl As System.Windows.Forms.ListBox
    Public WithEvents lstAxle As System.Windows.Forms.ListBox
    Public WithEvents lstType As System.Windows.Forms.ListBox
    Public WithEvents lblLever As System.Windows.Forms.Label
    Public WithEvents lblCyl As System.Windows.Forms.Label
    Public WithEvents lblAxle As System.Windows.Forms.Label
    Public WithEvents lblType As System.Windows.Forms.Label
    Public WithEvents lblDiam As System.Windows.Forms.Label
    Public WithEvents frBrake As System.Windows.Forms.GroupBox
    Public WithEvents lblMessage1 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents tbLever As System.Windows.Forms.TextBox
    Public WithEvents tbCyl As System.Windows.Forms.TextBox
    Public WithEvents tbAxle As System.Windows.Forms.TextBox
    Public WithEvents tbType As System.Windows.Forms.TextBox
    Public WithEvents tbDiam As System.Windows.Forms.TextBox
    Public WithEvents lblNewLever As System.Windows.Forms.Label
    Public WithEvents lblNewCyl As System.Windows.Forms.Label
    Public WithEvents lblNewAxle As System.Windows.Forms.Label
    Public WithEvents lblNewType As System.Windows.Forms.Label
    Public WithEvents lblNewDiam As System.Windows.Forms.Label
    Public WithEvents frNewData As System.Windows.Forms.GroupBox
    Public WithEvents lblMessage2 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents lblDriver As System.Windows.Forms.Label
    Public WithEvents frDriver As System.Windows.Forms.GroupBox
    Public WithEvents lblProd As System.Windows.Forms.Label
    Public WithEvents frProduct As System.Windows.Forms.GroupBox
    Public WithEvents cmdDelete As System.Windows.Forms.Button
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents cmdAdd As System.Windows.Forms.Button
    Public WithEvents lblHeader As System.Windows.Forms.Label
    Public WithEvents lblInfo As System.Windows.Forms.Label
#End Region
End Class
