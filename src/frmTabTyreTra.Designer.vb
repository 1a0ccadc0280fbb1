Partial Class frmTabTyreTra
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		subResizeForm(Me, "frmTabTyreTra")
	End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    Public WithEvents tbBrakeDiam As System.Windows.Forms.TextBox
	Public WithEvents tbFactor As System.Windows.Forms.TextBox
	Public WithEvents tbDiam As System.Windows.Forms.TextBox
	Public WithEvents tbRadie As System.Windows.Forms.TextBox
	Public WithEvents lblNewBrakeDiam As System.Windows.Forms.Label
	Public WithEvents lblNewFactor As System.Windows.Forms.Label
	Public WithEvents lblNewDiam As System.Windows.Forms.Label
	Public WithEvents lblNewRadie As System.Windows.Forms.Label
	Public WithEvents frNewData As System.Windows.Forms.GroupBox
	Public WithEvents lblMessage2 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents lstBrakeDiam As System.Windows.Forms.ListBox
	Public WithEvents lstFactor As System.Windows.Forms.ListBox
	Public WithEvents lstRadie As System.Windows.Forms.ListBox
	Public WithEvents lstDiam As System.Windows.Forms.ListBox
	Public WithEvents lblBrakeDiam As System.Windows.Forms.Label
	Public WithEvents lblFactor As System.Windows.Forms.Label
	Public WithEvents lblDiam As System.Windows.Forms.Label
	Public WithEvents lblRadie As System.Windows.Forms.Label
	Public WithEvents frTyre As System.Windows.Forms.GroupBox
	Public WithEvents lblMessage1 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdDelete As System.Windows.Forms.Button
	Public WithEvents cmdAdd As System.Windows.Forms.Button
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.frNewData = New System.Windows.Forms.GroupBox
        Me.tbBrakeDiam = New System.Windows.Forms.TextBox
        Me.tbFactor = New System.Windows.Forms.TextBox
        Me.tbDiam = New System.Windows.Forms.TextBox
        Me.tbRadie = New System.Windows.Forms.TextBox
        Me.lblNewBrakeDiam = New System.Windows.Forms.Label
        Me.lblNewFactor = New System.Windows.Forms.Label
        Me.lblNewDiam = New System.Windows.Forms.Label
        Me.lblNewRadie = New System.Windows.Forms.Label
        Me.lblMessage2 = New System.Windows.Forms.Label
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.frTyre = New System.Windows.Forms.GroupBox
        Me.lstBrakeDiam = New System.Windows.Forms.ListBox
        Me.lstFactor = New System.Windows.Forms.ListBox
        Me.lstRadie = New System.Windows.Forms.ListBox
        Me.lstDiam = New System.Windows.Forms.ListBox
        Me.lblBrakeDiam = New System.Windows.Forms.Label
        Me.lblFactor = New System.Windows.Forms.Label
        Me.lblDiam = New System.Windows.Forms.Label
        Me.lblRadie = New System.Windows.Forms.Label
        Me.lblMessage1 = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(components)
        Me.lblInfo = New System.Windows.Forms.Label
        Me.lblHeader = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.frNewData.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.frTyre.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.frNewData)
        Me.Frame1.Controls.Add(Me.lblMessage2)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame1.Location = New System.Drawing.Point(8, 234)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(481, 208)
        Me.Frame1.TabIndex = 25
        Me.Frame1.TabStop = False
        '
        'frNewData
        '
        Me.frNewData.BackColor = System.Drawing.SystemColors.Control
        Me.frNewData.Controls.Add(Me.tbBrakeDiam)
        Me.frNewData.Controls.Add(Me.tbFactor)
        Me.frNewData.Controls.Add(Me.tbDiam)
        Me.frNewData.Controls.Add(Me.tbRadie)
        Me.frNewData.Controls.Add(Me.lblNewBrakeDiam)
        Me.frNewData.Controls.Add(Me.lblNewFactor)
        Me.frNewData.Controls.Add(Me.lblNewDiam)
        Me.frNewData.Controls.Add(Me.lblNewRadie)
        Me.frNewData.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frNewData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frNewData.Location = New System.Drawing.Point(8, 75)
        Me.frNewData.Name = "frNewData"
        Me.frNewData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frNewData.Size = New System.Drawing.Size(465, 125)
        Me.frNewData.TabIndex = 26
        Me.frNewData.TabStop = False
        Me.frNewData.Text = "frNewData"
        '
        'tbBrakeDiam
        '
        Me.tbBrakeDiam.AcceptsReturn = True
        Me.tbBrakeDiam.AutoSize = False
        Me.tbBrakeDiam.BackColor = System.Drawing.SystemColors.Window
        Me.tbBrakeDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBrakeDiam.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbBrakeDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbBrakeDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbBrakeDiam.Location = New System.Drawing.Point(134, 96)
        Me.tbBrakeDiam.MaxLength = 0
        Me.tbBrakeDiam.Name = "tbBrakeDiam"
        Me.tbBrakeDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbBrakeDiam.Size = New System.Drawing.Size(146, 23)
        Me.tbBrakeDiam.TabIndex = 4
        Me.tbBrakeDiam.Text = ""
        '
        'tbFactor
        '
        Me.tbFactor.AcceptsReturn = True
        Me.tbFactor.AutoSize = False
        Me.tbFactor.BackColor = System.Drawing.SystemColors.Window
        Me.tbFactor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFactor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFactor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFactor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFactor.Location = New System.Drawing.Point(134, 72)
        Me.tbFactor.MaxLength = 0
        Me.tbFactor.Name = "tbFactor"
        Me.tbFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFactor.Size = New System.Drawing.Size(146, 23)
        Me.tbFactor.TabIndex = 3
        Me.tbFactor.Text = ""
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
        Me.tbDiam.Location = New System.Drawing.Point(134, 24)
        Me.tbDiam.MaxLength = 0
        Me.tbDiam.Name = "tbDiam"
        Me.tbDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDiam.Size = New System.Drawing.Size(146, 23)
        Me.tbDiam.TabIndex = 1
        Me.tbDiam.Text = ""
        '
        'tbRadie
        '
        Me.tbRadie.AcceptsReturn = True
        Me.tbRadie.AutoSize = False
        Me.tbRadie.BackColor = System.Drawing.SystemColors.Window
        Me.tbRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbRadie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRadie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRadie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRadie.Location = New System.Drawing.Point(134, 48)
        Me.tbRadie.MaxLength = 0
        Me.tbRadie.Name = "tbRadie"
        Me.tbRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRadie.Size = New System.Drawing.Size(146, 23)
        Me.tbRadie.TabIndex = 2
        Me.tbRadie.Text = ""
        '
        'lblNewBrakeDiam
        '
        Me.lblNewBrakeDiam.BackColor = System.Drawing.SystemColors.Window
        Me.lblNewBrakeDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNewBrakeDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNewBrakeDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewBrakeDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNewBrakeDiam.Location = New System.Drawing.Point(8, 96)
        Me.lblNewBrakeDiam.Name = "lblNewBrakeDiam"
        Me.lblNewBrakeDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNewBrakeDiam.Size = New System.Drawing.Size(120, 23)
        Me.lblNewBrakeDiam.TabIndex = 12
        Me.lblNewBrakeDiam.Text = "lblNewBrakeDiam"
        '
        'lblNewFactor
        '
        Me.lblNewFactor.BackColor = System.Drawing.SystemColors.Window
        Me.lblNewFactor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNewFactor.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNewFactor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewFactor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNewFactor.Location = New System.Drawing.Point(8, 72)
        Me.lblNewFactor.Name = "lblNewFactor"
        Me.lblNewFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNewFactor.Size = New System.Drawing.Size(120, 23)
        Me.lblNewFactor.TabIndex = 11
        Me.lblNewFactor.Text = "lblNewFactor"
        '
        'lblNewDiam
        '
        Me.lblNewDiam.BackColor = System.Drawing.SystemColors.Window
        Me.lblNewDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNewDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNewDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNewDiam.Location = New System.Drawing.Point(8, 24)
        Me.lblNewDiam.Name = "lblNewDiam"
        Me.lblNewDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNewDiam.Size = New System.Drawing.Size(120, 23)
        Me.lblNewDiam.TabIndex = 9
        Me.lblNewDiam.Text = "lblNewDiam"
        '
        'lblNewRadie
        '
        Me.lblNewRadie.BackColor = System.Drawing.SystemColors.Window
        Me.lblNewRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNewRadie.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNewRadie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewRadie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNewRadie.Location = New System.Drawing.Point(8, 48)
        Me.lblNewRadie.Name = "lblNewRadie"
        Me.lblNewRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNewRadie.Size = New System.Drawing.Size(120, 23)
        Me.lblNewRadie.TabIndex = 10
        Me.lblNewRadie.Text = "lblNewRadie"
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
        Me.lblMessage2.Size = New System.Drawing.Size(465, 52)
        Me.lblMessage2.TabIndex = 27
        Me.lblMessage2.Text = "lblMessage2"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.frTyre)
        Me.Frame3.Controls.Add(Me.lblMessage1)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame3.Location = New System.Drawing.Point(8, 48)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(481, 185)
        Me.Frame3.TabIndex = 14
        Me.Frame3.TabStop = False
        '
        'frTyre
        '
        Me.frTyre.BackColor = System.Drawing.SystemColors.Control
        Me.frTyre.Controls.Add(Me.lstBrakeDiam)
        Me.frTyre.Controls.Add(Me.lblBrakeDiam)
        Me.frTyre.Controls.Add(Me.lblFactor)
        Me.frTyre.Controls.Add(Me.lblDiam)
        Me.frTyre.Controls.Add(Me.lblRadie)
        Me.frTyre.Controls.Add(Me.lstFactor)
        Me.frTyre.Controls.Add(Me.lstRadie)
        Me.frTyre.Controls.Add(Me.lstDiam)
        Me.frTyre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frTyre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frTyre.Location = New System.Drawing.Point(8, 64)
        Me.frTyre.Name = "frTyre"
        Me.frTyre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frTyre.Size = New System.Drawing.Size(465, 114)
        Me.frTyre.TabIndex = 15
        Me.frTyre.TabStop = False
        Me.frTyre.Text = "frTyre"
        '
        'lstBrakeDiam
        '
        Me.lstBrakeDiam.BackColor = System.Drawing.SystemColors.Window
        Me.lstBrakeDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstBrakeDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstBrakeDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBrakeDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstBrakeDiam.ItemHeight = 14
        Me.lstBrakeDiam.Location = New System.Drawing.Point(351, 48)
        Me.lstBrakeDiam.Name = "lstBrakeDiam"
        Me.lstBrakeDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstBrakeDiam.Size = New System.Drawing.Size(106, 44)
        Me.lstBrakeDiam.TabIndex = 0
        '
        'lstFactor
        '
        Me.lstFactor.BackColor = System.Drawing.SystemColors.Window
        Me.lstFactor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstFactor.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstFactor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFactor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstFactor.ItemHeight = 14
        Me.lstFactor.Location = New System.Drawing.Point(248, 48)
        Me.lstFactor.Name = "lstFactor"
        Me.lstFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstFactor.Size = New System.Drawing.Size(122, 44)
        Me.lstFactor.TabIndex = 19
        '
        'lstRadie
        '
        Me.lstRadie.BackColor = System.Drawing.SystemColors.Window
        Me.lstRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstRadie.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstRadie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRadie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstRadie.ItemHeight = 14
        Me.lstRadie.Location = New System.Drawing.Point(160, 48)
        Me.lstRadie.Name = "lstRadie"
        Me.lstRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstRadie.Size = New System.Drawing.Size(107, 44)
        Me.lstRadie.TabIndex = 18
        '
        'lstDiam
        '
        Me.lstDiam.BackColor = System.Drawing.SystemColors.Window
        Me.lstDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstDiam.ItemHeight = 14
        Me.lstDiam.Location = New System.Drawing.Point(8, 48)
        Me.lstDiam.Name = "lstDiam"
        Me.lstDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstDiam.Size = New System.Drawing.Size(174, 44)
        Me.lstDiam.TabIndex = 20
        '
        'lblBrakeDiam
        '
        Me.lblBrakeDiam.BackColor = System.Drawing.Color.White
        Me.lblBrakeDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBrakeDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBrakeDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrakeDiam.ForeColor = System.Drawing.Color.Black
        Me.lblBrakeDiam.Location = New System.Drawing.Point(351, 24)
        Me.lblBrakeDiam.Name = "lblBrakeDiam"
        Me.lblBrakeDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBrakeDiam.Size = New System.Drawing.Size(106, 25)
        Me.lblBrakeDiam.TabIndex = 28
        Me.lblBrakeDiam.Text = "lblBrakeDiam"
        '
        'lblFactor
        '
        Me.lblFactor.BackColor = System.Drawing.SystemColors.Window
        Me.lblFactor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFactor.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFactor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFactor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFactor.Location = New System.Drawing.Point(248, 24)
        Me.lblFactor.Name = "lblFactor"
        Me.lblFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFactor.Size = New System.Drawing.Size(104, 25)
        Me.lblFactor.TabIndex = 23
        Me.lblFactor.Text = "lblFactor"
        '
        'lblDiam
        '
        Me.lblDiam.BackColor = System.Drawing.SystemColors.Window
        Me.lblDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDiam.Location = New System.Drawing.Point(8, 24)
        Me.lblDiam.Name = "lblDiam"
        Me.lblDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDiam.Size = New System.Drawing.Size(153, 25)
        Me.lblDiam.TabIndex = 22
        Me.lblDiam.Text = "lblDiam"
        '
        'lblRadie
        '
        Me.lblRadie.BackColor = System.Drawing.SystemColors.Window
        Me.lblRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRadie.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRadie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRadie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRadie.Location = New System.Drawing.Point(160, 24)
        Me.lblRadie.Name = "lblRadie"
        Me.lblRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRadie.Size = New System.Drawing.Size(89, 25)
        Me.lblRadie.TabIndex = 21
        Me.lblRadie.Text = "lblRadie"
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
        Me.lblMessage1.Size = New System.Drawing.Size(467, 44)
        Me.lblMessage1.TabIndex = 24
        Me.lblMessage1.Text = "lblMessage1"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(496, 392)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(137, 43)
        Me.cmdExit.TabIndex = 7
        Me.cmdExit.Text = "cmdExit"
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDelete.Location = New System.Drawing.Point(496, 296)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDelete.Size = New System.Drawing.Size(137, 41)
        Me.cmdDelete.TabIndex = 6
        Me.cmdDelete.Text = "cmdDelete"
        '
        'cmdAdd
        '
        Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAdd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAdd.Location = New System.Drawing.Point(496, 344)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAdd.Size = New System.Drawing.Size(137, 41)
        Me.cmdAdd.TabIndex = 5
        Me.cmdAdd.Text = "cmdAdd"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(16, 447)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(617, 27)
        Me.lblInfo.TabIndex = 13
        Me.lblInfo.Text = "lblInfo"
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(16, 1)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(617, 47)
        Me.lblHeader.TabIndex = 8
        Me.lblHeader.Text = "lblHeader"
        '
        'frmTabTyreTra
        '
        Me.AcceptButton = Me.cmdDelete
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(630, 464)
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lblHeader)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(8, 27)
        Me.Name = "frmTabTyreTra"
        Me.Frame1.ResumeLayout(False)
        Me.frNewData.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.frTyre.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
