<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmTabTrailer
	Inherits System.Windows.Forms.Form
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
    Public WithEvents tbProd As System.Windows.Forms.TextBox
    Public WithEvents tbDiam As System.Windows.Forms.TextBox
    Public WithEvents tbCyl As System.Windows.Forms.TextBox
    Public WithEvents tbLever As System.Windows.Forms.TextBox
    Public WithEvents tb100 As System.Windows.Forms.TextBox
    Public WithEvents tb200 As System.Windows.Forms.TextBox
    Public WithEvents tb300 As System.Windows.Forms.TextBox
    Public WithEvents tb450 As System.Windows.Forms.TextBox
    Public WithEvents lblNewProd As System.Windows.Forms.Label
    Public WithEvents lblNewDiam As System.Windows.Forms.Label
    Public WithEvents lblNewCyl As System.Windows.Forms.Label
    Public WithEvents lblNewLever As System.Windows.Forms.Label
    Public WithEvents lblNew100 As System.Windows.Forms.Label
    Public WithEvents lblNew200 As System.Windows.Forms.Label
    Public WithEvents lblNew300 As System.Windows.Forms.Label
    Public WithEvents lblNew450 As System.Windows.Forms.Label
    Public WithEvents frNewData As System.Windows.Forms.GroupBox
    Public WithEvents lblMessage2 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents lst450 As System.Windows.Forms.ListBox
    Public WithEvents lst300 As System.Windows.Forms.ListBox
    Public WithEvents lst200 As System.Windows.Forms.ListBox
    Public WithEvents lst100 As System.Windows.Forms.ListBox
    Public WithEvents lstLever As System.Windows.Forms.ListBox
    Public WithEvents lstCyl As System.Windows.Forms.ListBox
    Public WithEvents lstDiam As System.Windows.Forms.ListBox
    Public WithEvents lstProd As System.Windows.Forms.ListBox
    Public WithEvents lblProd As System.Windows.Forms.Label
    Public WithEvents lblDiam As System.Windows.Forms.Label
    Public WithEvents lblCyl As System.Windows.Forms.Label
    Public WithEvents lblLever As System.Windows.Forms.Label
    Public WithEvents lbl100 As System.Windows.Forms.Label
    Public WithEvents lbl200 As System.Windows.Forms.Label
    Public WithEvents lbl300 As System.Windows.Forms.Label
    Public WithEvents lbl450 As System.Windows.Forms.Label
    Public WithEvents frBrake As System.Windows.Forms.GroupBox
    Public WithEvents lblMessage1 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdAdd As System.Windows.Forms.Button
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Public WithEvents cmdDelete As System.Windows.Forms.Button
    Public WithEvents lblInfo As System.Windows.Forms.Label
    Public WithEvents lblHeader As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame3 = New System.Windows.Forms.GroupBox()
		Me.frNewData = New System.Windows.Forms.GroupBox()
		Me.tbProd = New System.Windows.Forms.TextBox()
		Me.tbDiam = New System.Windows.Forms.TextBox()
		Me.tbCyl = New System.Windows.Forms.TextBox()
		Me.tbLever = New System.Windows.Forms.TextBox()
		Me.tb100 = New System.Windows.Forms.TextBox()
		Me.tb200 = New System.Windows.Forms.TextBox()
		Me.tb300 = New System.Windows.Forms.TextBox()
		Me.tb450 = New System.Windows.Forms.TextBox()
		Me.lblNewProd = New System.Windows.Forms.Label()
		Me.lblNewDiam = New System.Windows.Forms.Label()
		Me.lblNewCyl = New System.Windows.Forms.Label()
		Me.lblNewLever = New System.Windows.Forms.Label()
		Me.lblNew100 = New System.Windows.Forms.Label()
		Me.lblNew200 = New System.Windows.Forms.Label()
		Me.lblNew300 = New System.Windows.Forms.Label()
		Me.lblNew450 = New System.Windows.Forms.Label()
		Me.lblMessage2 = New System.Windows.Forms.Label()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.frBrake = New System.Windows.Forms.GroupBox()
		Me.lst450 = New System.Windows.Forms.ListBox()
		Me.lst300 = New System.Windows.Forms.ListBox()
		Me.lst200 = New System.Windows.Forms.ListBox()
		Me.lst100 = New System.Windows.Forms.ListBox()
		Me.lstLever = New System.Windows.Forms.ListBox()
		Me.lstCyl = New System.Windows.Forms.ListBox()
		Me.lstDiam = New System.Windows.Forms.ListBox()
		Me.lstProd = New System.Windows.Forms.ListBox()
		Me.lblProd = New System.Windows.Forms.Label()
		Me.lblDiam = New System.Windows.Forms.Label()
		Me.lblCyl = New System.Windows.Forms.Label()
		Me.lblLever = New System.Windows.Forms.Label()
		Me.lbl100 = New System.Windows.Forms.Label()
		Me.lbl200 = New System.Windows.Forms.Label()
		Me.lbl300 = New System.Windows.Forms.Label()
		Me.lbl450 = New System.Windows.Forms.Label()
		Me.lblMessage1 = New System.Windows.Forms.Label()
		Me.cmdAdd = New System.Windows.Forms.Button()
		Me.Timer1 = New System.Windows.Forms.Timer(components)
		Me.cmdExit = New System.Windows.Forms.Button()
		Me.cmdDelete = New System.Windows.Forms.Button()
		Me.lblInfo = New System.Windows.Forms.Label()
		Me.lblHeader = New System.Windows.Forms.Label()
		Me.Frame3.SuspendLayout()
		Me.frNewData.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.frBrake.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.frNewData)
		Me.Frame3.Controls.Add(Me.lblMessage2)
		Me.Frame3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame3.Location = New System.Drawing.Point(16, 232)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(465, 185)
		Me.Frame3.TabIndex = 12
		Me.Frame3.TabStop = False
		'
		'frNewData
		'
		Me.frNewData.BackColor = System.Drawing.SystemColors.Control
		Me.frNewData.Controls.Add(Me.tbProd)
		Me.frNewData.Controls.Add(Me.tbDiam)
		Me.frNewData.Controls.Add(Me.tbCyl)
		Me.frNewData.Controls.Add(Me.tbLever)
		Me.frNewData.Controls.Add(Me.tb100)
		Me.frNewData.Controls.Add(Me.tb200)
		Me.frNewData.Controls.Add(Me.tb300)
		Me.frNewData.Controls.Add(Me.tb450)
		Me.frNewData.Controls.Add(Me.lblNewProd)
		Me.frNewData.Controls.Add(Me.lblNewDiam)
		Me.frNewData.Controls.Add(Me.lblNewCyl)
		Me.frNewData.Controls.Add(Me.lblNewLever)
		Me.frNewData.Controls.Add(Me.lblNew100)
		Me.frNewData.Controls.Add(Me.lblNew200)
		Me.frNewData.Controls.Add(Me.lblNew300)
		Me.frNewData.Controls.Add(Me.lblNew450)
		Me.frNewData.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frNewData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frNewData.Location = New System.Drawing.Point(8, 56)
		Me.frNewData.Name = "frNewData"
		Me.frNewData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frNewData.Size = New System.Drawing.Size(451, 121)
		Me.frNewData.TabIndex = 13
		Me.frNewData.TabStop = False
		Me.frNewData.Text = "frNewData"
		'
		'tbProd
		'
		Me.tbProd.AcceptsReturn = True
		Me.tbProd.AutoSize = False
		Me.tbProd.BackColor = System.Drawing.SystemColors.Window
		Me.tbProd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tbProd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbProd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbProd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbProd.Location = New System.Drawing.Point(88, 24)
		Me.tbProd.MaxLength = 0
		Me.tbProd.Name = "tbProd"
		Me.tbProd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbProd.Size = New System.Drawing.Size(169, 23)
		Me.tbProd.TabIndex = 1
		Me.tbProd.Text = ""
		'
		'tbDiam
		'
		Me.tbDiam.AcceptsReturn = True
		Me.tbDiam.AutoSize = False
		Me.tbDiam.BackColor = System.Drawing.SystemColors.Window
		Me.tbDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tbDiam.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbDiam.Location = New System.Drawing.Point(88, 48)
		Me.tbDiam.MaxLength = 0
		Me.tbDiam.Name = "tbDiam"
		Me.tbDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbDiam.Size = New System.Drawing.Size(169, 23)
		Me.tbDiam.TabIndex = 2
		Me.tbDiam.Text = ""
		'
		'tbCyl
		'
		Me.tbCyl.AcceptsReturn = True
		Me.tbCyl.AutoSize = False
		Me.tbCyl.BackColor = System.Drawing.SystemColors.Window
		Me.tbCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tbCyl.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbCyl.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbCyl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbCyl.Location = New System.Drawing.Point(88, 72)
		Me.tbCyl.MaxLength = 0
		Me.tbCyl.Name = "tbCyl"
		Me.tbCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbCyl.Size = New System.Drawing.Size(169, 23)
		Me.tbCyl.TabIndex = 3
		Me.tbCyl.Text = ""
		'
		'tbLever
		'
		Me.tbLever.AcceptsReturn = True
		Me.tbLever.AutoSize = False
		Me.tbLever.BackColor = System.Drawing.SystemColors.Window
		Me.tbLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tbLever.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbLever.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbLever.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbLever.Location = New System.Drawing.Point(88, 96)
		Me.tbLever.MaxLength = 0
		Me.tbLever.Name = "tbLever"
		Me.tbLever.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbLever.Size = New System.Drawing.Size(169, 23)
		Me.tbLever.TabIndex = 4
		Me.tbLever.Text = ""
		'
		'tb100
		'
		Me.tb100.AcceptsReturn = True
		Me.tb100.AutoSize = False
		Me.tb100.BackColor = System.Drawing.SystemColors.Window
		Me.tb100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tb100.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tb100.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tb100.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tb100.Location = New System.Drawing.Point(360, 24)
		Me.tb100.MaxLength = 0
		Me.tb100.Name = "tb100"
		Me.tb100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tb100.Size = New System.Drawing.Size(81, 23)
		Me.tb100.TabIndex = 5
		Me.tb100.Text = ""
		'
		'tb200
		'
		Me.tb200.AcceptsReturn = True
		Me.tb200.AutoSize = False
		Me.tb200.BackColor = System.Drawing.SystemColors.Window
		Me.tb200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tb200.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tb200.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tb200.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tb200.Location = New System.Drawing.Point(360, 48)
		Me.tb200.MaxLength = 0
		Me.tb200.Name = "tb200"
		Me.tb200.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tb200.Size = New System.Drawing.Size(81, 23)
		Me.tb200.TabIndex = 6
		Me.tb200.Text = ""
		'
		'tb300
		'
		Me.tb300.AcceptsReturn = True
		Me.tb300.AutoSize = False
		Me.tb300.BackColor = System.Drawing.SystemColors.Window
		Me.tb300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tb300.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tb300.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tb300.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tb300.Location = New System.Drawing.Point(360, 72)
		Me.tb300.MaxLength = 0
		Me.tb300.Name = "tb300"
		Me.tb300.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tb300.Size = New System.Drawing.Size(81, 23)
		Me.tb300.TabIndex = 7
		Me.tb300.Text = ""
		'
		'tb450
		'
		Me.tb450.AcceptsReturn = True
		Me.tb450.AutoSize = False
		Me.tb450.BackColor = System.Drawing.SystemColors.Window
		Me.tb450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tb450.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tb450.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tb450.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tb450.Location = New System.Drawing.Point(360, 96)
		Me.tb450.MaxLength = 0
		Me.tb450.Name = "tb450"
		Me.tb450.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tb450.Size = New System.Drawing.Size(81, 23)
		Me.tb450.TabIndex = 8
		Me.tb450.Text = ""
		'
		'lblNewProd
		'
		Me.lblNewProd.BackColor = System.Drawing.SystemColors.Window
		Me.lblNewProd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNewProd.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNewProd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNewProd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNewProd.Location = New System.Drawing.Point(8, 24)
		Me.lblNewProd.Name = "lblNewProd"
		Me.lblNewProd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNewProd.Size = New System.Drawing.Size(79, 23)
		Me.lblNewProd.TabIndex = 14
		Me.lblNewProd.Text = "lblNewProd"
		'
		'lblNewDiam
		'
		Me.lblNewDiam.BackColor = System.Drawing.SystemColors.Window
		Me.lblNewDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNewDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNewDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNewDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNewDiam.Location = New System.Drawing.Point(8, 48)
		Me.lblNewDiam.Name = "lblNewDiam"
		Me.lblNewDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNewDiam.Size = New System.Drawing.Size(79, 23)
		Me.lblNewDiam.TabIndex = 15
		Me.lblNewDiam.Text = "lblNewDiam"
		'
		'lblNewCyl
		'
		Me.lblNewCyl.BackColor = System.Drawing.SystemColors.Window
		Me.lblNewCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNewCyl.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNewCyl.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNewCyl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNewCyl.Location = New System.Drawing.Point(8, 72)
		Me.lblNewCyl.Name = "lblNewCyl"
		Me.lblNewCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNewCyl.Size = New System.Drawing.Size(79, 23)
		Me.lblNewCyl.TabIndex = 16
		Me.lblNewCyl.Text = "lblNewCyl"
		'
		'lblNewLever
		'
		Me.lblNewLever.BackColor = System.Drawing.SystemColors.Window
		Me.lblNewLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNewLever.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNewLever.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNewLever.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNewLever.Location = New System.Drawing.Point(8, 96)
		Me.lblNewLever.Name = "lblNewLever"
		Me.lblNewLever.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNewLever.Size = New System.Drawing.Size(79, 23)
		Me.lblNewLever.TabIndex = 17
		Me.lblNewLever.Text = "lblNewLever"
		'
		'lblNew100
		'
		Me.lblNew100.BackColor = System.Drawing.SystemColors.Window
		Me.lblNew100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNew100.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNew100.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNew100.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNew100.Location = New System.Drawing.Point(280, 24)
		Me.lblNew100.Name = "lblNew100"
		Me.lblNew100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNew100.Size = New System.Drawing.Size(79, 23)
		Me.lblNew100.TabIndex = 18
		Me.lblNew100.Text = "lblNew100"
		'
		'lblNew200
		'
		Me.lblNew200.BackColor = System.Drawing.SystemColors.Window
		Me.lblNew200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNew200.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNew200.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNew200.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNew200.Location = New System.Drawing.Point(280, 48)
		Me.lblNew200.Name = "lblNew200"
		Me.lblNew200.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNew200.Size = New System.Drawing.Size(79, 23)
		Me.lblNew200.TabIndex = 19
		Me.lblNew200.Text = "lblNew200"
		'
		'lblNew300
		'
		Me.lblNew300.BackColor = System.Drawing.SystemColors.Window
		Me.lblNew300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNew300.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNew300.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNew300.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNew300.Location = New System.Drawing.Point(280, 72)
		Me.lblNew300.Name = "lblNew300"
		Me.lblNew300.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNew300.Size = New System.Drawing.Size(79, 23)
		Me.lblNew300.TabIndex = 22
		Me.lblNew300.Text = "lblNew300"
		'
		'lblNew450
		'
		Me.lblNew450.BackColor = System.Drawing.SystemColors.Window
		Me.lblNew450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNew450.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNew450.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNew450.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNew450.Location = New System.Drawing.Point(280, 96)
		Me.lblNew450.Name = "lblNew450"
		Me.lblNew450.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNew450.Size = New System.Drawing.Size(79, 23)
		Me.lblNew450.TabIndex = 23
		Me.lblNew450.Text = "lblNew450"
		'
		'lblMessage2
		'
		Me.lblMessage2.BackColor = System.Drawing.SystemColors.Control
		Me.lblMessage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblMessage2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMessage2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMessage2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblMessage2.Location = New System.Drawing.Point(8, 16)
		Me.lblMessage2.Name = "lblMessage2"
		Me.lblMessage2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMessage2.Size = New System.Drawing.Size(449, 34)
		Me.lblMessage2.TabIndex = 24
		Me.lblMessage2.Text = "lblMessage2"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.frBrake)
		Me.Frame1.Controls.Add(Me.lblMessage1)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame1.Location = New System.Drawing.Point(16, 56)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(593, 169)
		Me.Frame1.TabIndex = 32
		Me.Frame1.TabStop = False
		'
		'frBrake
		'
		Me.frBrake.BackColor = System.Drawing.SystemColors.Control
		Me.frBrake.Controls.Add(Me.lst450)
		Me.frBrake.Controls.Add(Me.lst300)
		Me.frBrake.Controls.Add(Me.lst200)
		Me.frBrake.Controls.Add(Me.lst100)
		Me.frBrake.Controls.Add(Me.lstLever)
		Me.frBrake.Controls.Add(Me.lstCyl)
		Me.frBrake.Controls.Add(Me.lstDiam)
		Me.frBrake.Controls.Add(Me.lblProd)
		Me.frBrake.Controls.Add(Me.lblDiam)
		Me.frBrake.Controls.Add(Me.lblCyl)
		Me.frBrake.Controls.Add(Me.lblLever)
		Me.frBrake.Controls.Add(Me.lbl100)
		Me.frBrake.Controls.Add(Me.lbl200)
		Me.frBrake.Controls.Add(Me.lbl300)
		Me.frBrake.Controls.Add(Me.lbl450)
		Me.frBrake.Controls.Add(Me.lstProd)
		Me.frBrake.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frBrake.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frBrake.Location = New System.Drawing.Point(8, 48)
		Me.frBrake.Name = "frBrake"
		Me.frBrake.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frBrake.Size = New System.Drawing.Size(571, 117)
		Me.frBrake.TabIndex = 34
		Me.frBrake.TabStop = False
		Me.frBrake.Text = "frBrake"
		'
		'lst450
		'
		Me.lst450.BackColor = System.Drawing.SystemColors.Window
		Me.lst450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lst450.Cursor = System.Windows.Forms.Cursors.Default
		Me.lst450.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lst450.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lst450.ItemHeight = 14
		Me.lst450.Location = New System.Drawing.Point(494, 41)
		Me.lst450.Name = "lst450"
		Me.lst450.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lst450.Size = New System.Drawing.Size(67, 58)
		Me.lst450.TabIndex = 0
		'
		'lst300
		'
		Me.lst300.BackColor = System.Drawing.SystemColors.Window
		Me.lst300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lst300.Cursor = System.Windows.Forms.Cursors.Default
		Me.lst300.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lst300.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lst300.ItemHeight = 14
		Me.lst300.Location = New System.Drawing.Point(436, 41)
		Me.lst300.Name = "lst300"
		Me.lst300.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lst300.Size = New System.Drawing.Size(83, 58)
		Me.lst300.TabIndex = 37
		'
		'lst200
		'
		Me.lst200.BackColor = System.Drawing.SystemColors.Window
		Me.lst200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lst200.Cursor = System.Windows.Forms.Cursors.Default
		Me.lst200.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lst200.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lst200.ItemHeight = 14
		Me.lst200.Location = New System.Drawing.Point(380, 41)
		Me.lst200.Name = "lst200"
		Me.lst200.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lst200.Size = New System.Drawing.Size(100, 58)
		Me.lst200.TabIndex = 38
		'
		'lst100
		'
		Me.lst100.BackColor = System.Drawing.SystemColors.Window
		Me.lst100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lst100.Cursor = System.Windows.Forms.Cursors.Default
		Me.lst100.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lst100.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lst100.ItemHeight = 14
		Me.lst100.Location = New System.Drawing.Point(325, 41)
		Me.lst100.Name = "lst100"
		Me.lst100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lst100.Size = New System.Drawing.Size(93, 58)
		Me.lst100.TabIndex = 39
		'
		'lstLever
		'
		Me.lstLever.BackColor = System.Drawing.SystemColors.Window
		Me.lstLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstLever.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstLever.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstLever.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstLever.ItemHeight = 14
		Me.lstLever.Location = New System.Drawing.Point(267, 41)
		Me.lstLever.Name = "lstLever"
		Me.lstLever.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstLever.Size = New System.Drawing.Size(87, 58)
		Me.lstLever.TabIndex = 40
		'
		'lstCyl
		'
		Me.lstCyl.BackColor = System.Drawing.SystemColors.Window
		Me.lstCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstCyl.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstCyl.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstCyl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstCyl.ItemHeight = 14
		Me.lstCyl.Location = New System.Drawing.Point(211, 41)
		Me.lstCyl.Name = "lstCyl"
		Me.lstCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstCyl.Size = New System.Drawing.Size(97, 58)
		Me.lstCyl.TabIndex = 41
		'
		'lstDiam
		'
		Me.lstDiam.BackColor = System.Drawing.SystemColors.Window
		Me.lstDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstDiam.ItemHeight = 14
		Me.lstDiam.Location = New System.Drawing.Point(152, 41)
		Me.lstDiam.Name = "lstDiam"
		Me.lstDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstDiam.Size = New System.Drawing.Size(90, 58)
		Me.lstDiam.TabIndex = 42
		'
		'lstProd
		'
		Me.lstProd.BackColor = System.Drawing.SystemColors.Window
		Me.lstProd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstProd.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstProd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstProd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstProd.ItemHeight = 14
		Me.lstProd.Location = New System.Drawing.Point(9, 41)
		Me.lstProd.Name = "lstProd"
		Me.lstProd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstProd.Size = New System.Drawing.Size(165, 58)
		Me.lstProd.TabIndex = 43
		'
		'lblProd
		'
		Me.lblProd.BackColor = System.Drawing.SystemColors.Window
		Me.lblProd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblProd.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblProd.Location = New System.Drawing.Point(9, 19)
		Me.lblProd.Name = "lblProd"
		Me.lblProd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProd.Size = New System.Drawing.Size(144, 23)
		Me.lblProd.TabIndex = 25
		Me.lblProd.Text = "lblProd"
		'
		'lblDiam
		'
		Me.lblDiam.BackColor = System.Drawing.SystemColors.Window
		Me.lblDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblDiam.Location = New System.Drawing.Point(152, 19)
		Me.lblDiam.Name = "lblDiam"
		Me.lblDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDiam.Size = New System.Drawing.Size(60, 23)
		Me.lblDiam.TabIndex = 26
		Me.lblDiam.Text = "lblDiam"
		'
		'lblCyl
		'
		Me.lblCyl.BackColor = System.Drawing.SystemColors.Window
		Me.lblCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCyl.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCyl.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCyl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblCyl.Location = New System.Drawing.Point(211, 19)
		Me.lblCyl.Name = "lblCyl"
		Me.lblCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCyl.Size = New System.Drawing.Size(57, 23)
		Me.lblCyl.TabIndex = 27
		Me.lblCyl.Text = "lblCyl"
		'
		'lblLever
		'
		Me.lblLever.BackColor = System.Drawing.SystemColors.Window
		Me.lblLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblLever.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLever.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLever.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblLever.Location = New System.Drawing.Point(267, 19)
		Me.lblLever.Name = "lblLever"
		Me.lblLever.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLever.Size = New System.Drawing.Size(59, 23)
		Me.lblLever.TabIndex = 28
		Me.lblLever.Text = "lblLever"
		'
		'lbl100
		'
		Me.lbl100.BackColor = System.Drawing.SystemColors.Window
		Me.lbl100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl100.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl100.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl100.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl100.Location = New System.Drawing.Point(325, 19)
		Me.lbl100.Name = "lbl100"
		Me.lbl100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl100.Size = New System.Drawing.Size(56, 23)
		Me.lbl100.TabIndex = 29
		Me.lbl100.Text = "lbl100"
		'
		'lbl200
		'
		Me.lbl200.BackColor = System.Drawing.SystemColors.Window
		Me.lbl200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl200.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl200.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl200.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl200.Location = New System.Drawing.Point(380, 19)
		Me.lbl200.Name = "lbl200"
		Me.lbl200.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl200.Size = New System.Drawing.Size(57, 23)
		Me.lbl200.TabIndex = 30
		Me.lbl200.Text = "lbl200"
		'
		'lbl300
		'
		Me.lbl300.BackColor = System.Drawing.SystemColors.Window
		Me.lbl300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl300.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl300.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl300.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl300.Location = New System.Drawing.Point(436, 19)
		Me.lbl300.Name = "lbl300"
		Me.lbl300.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl300.Size = New System.Drawing.Size(59, 23)
		Me.lbl300.TabIndex = 31
		Me.lbl300.Text = "lbl300"
		'
		'lbl450
		'
		Me.lbl450.BackColor = System.Drawing.SystemColors.Window
		Me.lbl450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl450.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl450.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl450.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl450.Location = New System.Drawing.Point(494, 19)
		Me.lbl450.Name = "lbl450"
		Me.lbl450.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl450.Size = New System.Drawing.Size(67, 23)
		Me.lbl450.TabIndex = 44
		Me.lbl450.Text = "lbl450"
		'
		'lblMessage1
		'
		Me.lblMessage1.BackColor = System.Drawing.SystemColors.Control
		Me.lblMessage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblMessage1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMessage1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMessage1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblMessage1.Location = New System.Drawing.Point(8, 16)
		Me.lblMessage1.Name = "lblMessage1"
		Me.lblMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMessage1.Size = New System.Drawing.Size(569, 25)
		Me.lblMessage1.TabIndex = 33
		Me.lblMessage1.Text = "lblMessage1"
		'
		'cmdAdd
		'
		Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAdd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAdd.Location = New System.Drawing.Point(488, 317)
		Me.cmdAdd.Name = "cmdAdd"
		Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAdd.Size = New System.Drawing.Size(137, 41)
		Me.cmdAdd.TabIndex = 9
		Me.cmdAdd.Text = "cmdAdd"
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
		Me.cmdExit.Location = New System.Drawing.Point(488, 364)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(137, 45)
		Me.cmdExit.TabIndex = 11
		Me.cmdExit.Text = "cmdExit"
		'
		'cmdDelete
		'
		Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDelete.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDelete.Location = New System.Drawing.Point(488, 268)
		Me.cmdDelete.Name = "cmdDelete"
		Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDelete.Size = New System.Drawing.Size(137, 41)
		Me.cmdDelete.TabIndex = 10
		Me.cmdDelete.Text = "cmdDelete"
		'
		'lblInfo
		'
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(22, 432)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(601, 25)
		Me.lblInfo.TabIndex = 21
		Me.lblInfo.Text = "lblInfo"
		'
		'lblHeader
		'
		Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblHeader.Location = New System.Drawing.Point(21, 8)
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeader.Size = New System.Drawing.Size(601, 33)
		Me.lblHeader.TabIndex = 20
		Me.lblHeader.Text = "lblHeader"
		'
		'frmTabTrailer
		'
        Me.AcceptButton = Me.cmdDelete
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.ClientSize = New System.Drawing.Size(640, 449)
		Me.ControlBox = False
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.cmdAdd)
		Me.Controls.Add(Me.cmdExit)
		Me.Controls.Add(Me.cmdDelete)
		Me.Controls.Add(Me.lblInfo)
		Me.Controls.Add(Me.lblHeader)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(7, 26)
		Me.MinimizeBox = False
		Me.Name = "frmTabTrailer"
		Me.Frame3.ResumeLayout(False)
		Me.frNewData.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.frBrake.ResumeLayout(False)
		Me.ResumeLayout(False)
		
	End Sub
End Class
