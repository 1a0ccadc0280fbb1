Partial Class frmEvaluate
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip

    'Form overrides dispose to clean up the component list.
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents cmdFetch As System.Windows.Forms.Button
    Public WithEvents cmdChange As System.Windows.Forms.Button
    Public WithEvents lstAdjPress As System.Windows.Forms.ListBox
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Public WithEvents cmdGraf As System.Windows.Forms.Button
    Public WithEvents lstTrail As System.Windows.Forms.ListBox
    Public WithEvents lst60 As System.Windows.Forms.ListBox
    Public WithEvents lst50 As System.Windows.Forms.ListBox
    Public WithEvents lst40 As System.Windows.Forms.ListBox
    Public WithEvents lst30 As System.Windows.Forms.ListBox
    Public WithEvents lst20 As System.Windows.Forms.ListBox
    Public WithEvents lst10 As System.Windows.Forms.ListBox
    Public WithEvents lst5 As System.Windows.Forms.ListBox
    Public WithEvents lst0 As System.Windows.Forms.ListBox
    Public WithEvents lblPow450 As System.Windows.Forms.Label
    Public WithEvents lblPow300 As System.Windows.Forms.Label
    Public WithEvents lblPow200 As System.Windows.Forms.Label
    Public WithEvents lblPow100 As System.Windows.Forms.Label
    Public WithEvents PictureBox1 As System.Windows.Forms.Panel
    Public WithEvents lblTraPress As System.Windows.Forms.Label
    Public WithEvents lblPrePressTra As System.Windows.Forms.Label
    Public WithEvents lblpr60 As System.Windows.Forms.Label
    Public WithEvents lblpr50 As System.Windows.Forms.Label
    Public WithEvents lblpr40 As System.Windows.Forms.Label
    Public WithEvents lblpr30 As System.Windows.Forms.Label
    Public WithEvents lblpr20 As System.Windows.Forms.Label
    Public WithEvents lblpr10 As System.Windows.Forms.Label
    Public WithEvents lblpr5 As System.Windows.Forms.Label
    Public WithEvents lblpr0 As System.Windows.Forms.Label
    Public WithEvents lblpress As System.Windows.Forms.Label
    Public WithEvents lblPrePress As System.Windows.Forms.Label
    Public WithEvents lblTrailer As System.Windows.Forms.Label
    Public WithEvents lblVehicle As System.Windows.Forms.Label
    Public WithEvents frRetardation As System.Windows.Forms.GroupBox
    Public WithEvents lblAdjustPress As System.Windows.Forms.Label
    Public WithEvents lblInfo As System.Windows.Forms.Label
    Public WithEvents lblMessage1 As System.Windows.Forms.Label
    Public WithEvents lblHeader As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmEvaluate))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.cmdFetch = New System.Windows.Forms.Button()
        Me.cmdChange = New System.Windows.Forms.Button()
        Me.lstAdjPress = New System.Windows.Forms.ListBox()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdGraf = New System.Windows.Forms.Button()
        Me.frRetardation = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.Panel()
        Me.lstTrail = New System.Windows.Forms.ListBox()
        Me.lst60 = New System.Windows.Forms.ListBox()
        Me.lst50 = New System.Windows.Forms.ListBox()
        Me.lst40 = New System.Windows.Forms.ListBox()
        Me.lst30 = New System.Windows.Forms.ListBox()
        Me.lst20 = New System.Windows.Forms.ListBox()
        Me.lst10 = New System.Windows.Forms.ListBox()
        Me.lst5 = New System.Windows.Forms.ListBox()
        Me.lst0 = New System.Windows.Forms.ListBox()
        Me.lblPow450 = New System.Windows.Forms.Label()
        Me.lblPow300 = New System.Windows.Forms.Label()
        Me.lblPow200 = New System.Windows.Forms.Label()
        Me.lblPow100 = New System.Windows.Forms.Label()
        Me.lblTraPress = New System.Windows.Forms.Label()
        Me.lblPrePressTra = New System.Windows.Forms.Label()
        Me.lblpr60 = New System.Windows.Forms.Label()
        Me.lblpr50 = New System.Windows.Forms.Label()
        Me.lblpr40 = New System.Windows.Forms.Label()
        Me.lblpr30 = New System.Windows.Forms.Label()
        Me.lblpr20 = New System.Windows.Forms.Label()
        Me.lblpr10 = New System.Windows.Forms.Label()
        Me.lblpr5 = New System.Windows.Forms.Label()
        Me.lblpr0 = New System.Windows.Forms.Label()
        Me.lblpress = New System.Windows.Forms.Label()
        Me.lblPrePress = New System.Windows.Forms.Label()
        Me.lblTrailer = New System.Windows.Forms.Label()
        Me.lblVehicle = New System.Windows.Forms.Label()
        Me.lblAdjustPress = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblMessage1 = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.frRetardation.SuspendLayout()
        Me.PictureBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdFetch
        '
        Me.cmdFetch.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFetch.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFetch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFetch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFetch.Location = New System.Drawing.Point(488, 280)
        Me.cmdFetch.Name = "cmdFetch"
        Me.cmdFetch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFetch.Size = New System.Drawing.Size(140, 42)
        Me.cmdFetch.TabIndex = 0
        Me.cmdFetch.Text = "cmdFetch"
        '
        'cmdChange
        '
        Me.cmdChange.BackColor = System.Drawing.SystemColors.Control
        Me.cmdChange.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdChange.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChange.Location = New System.Drawing.Point(488, 328)
        Me.cmdChange.Name = "cmdChange"
        Me.cmdChange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdChange.Size = New System.Drawing.Size(141, 42)
        Me.cmdChange.TabIndex = 1
        Me.cmdChange.Text = "cmdChange"
        '
        'lstAdjPress
        '
        Me.lstAdjPress.BackColor = System.Drawing.SystemColors.Window
        Me.lstAdjPress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstAdjPress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstAdjPress.Enabled = False
        Me.lstAdjPress.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstAdjPress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstAdjPress.ItemHeight = 14
        Me.lstAdjPress.Location = New System.Drawing.Point(187, 392)
        Me.lstAdjPress.Name = "lstAdjPress"
        Me.lstAdjPress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstAdjPress.Size = New System.Drawing.Size(66, 30)
        Me.lstAdjPress.TabIndex = 4
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(488, 424)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(141, 42)
        Me.cmdExit.TabIndex = 3
        Me.cmdExit.Text = "cmdExit"
        '
        'cmdGraf
        '
        Me.cmdGraf.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGraf.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGraf.Enabled = False
        Me.cmdGraf.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGraf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGraf.Location = New System.Drawing.Point(488, 376)
        Me.cmdGraf.Name = "cmdGraf"
        Me.cmdGraf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGraf.Size = New System.Drawing.Size(141, 42)
        Me.cmdGraf.TabIndex = 2
        Me.cmdGraf.Text = "cmdGraf"
        '
        'frRetardation
        '
        Me.frRetardation.BackColor = System.Drawing.SystemColors.Control
        Me.frRetardation.Controls.AddRange({Me.PictureBox1, Me.lblTraPress, Me.lblPrePressTra, Me.lblpr60, Me.lblpr50, Me.lblpr40, Me.lblpr30, Me.lblpr20, Me.lblpr10, Me.lblpr5, Me.lblpr0, Me.lblpress, Me.lblPrePress, Me.lblTrailer, Me.lblVehicle})
        Me.frRetardation.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frRetardation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frRetardation.Location = New System.Drawing.Point(16, 63)
        Me.frRetardation.Name = "frRetardation"
        Me.frRetardation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frRetardation.Size = New System.Drawing.Size(559, 194)
        Me.frRetardation.TabIndex = 6
        Me.frRetardation.TabStop = False
        Me.frRetardation.Text = "frRetardation"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Controls.AddRange({Me.lstTrail, Me.lst60, Me.lst50, Me.lst40, Me.lst30, Me.lst20, Me.lst10, Me.lst5, Me.lst0, Me.lblPow450, Me.lblPow300, Me.lblPow200, Me.lblPow100})
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PictureBox1.Location = New System.Drawing.Point(9, 112)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureBox1.Size = New System.Drawing.Size(541, 64)
        Me.PictureBox1.TabIndex = 21
        Me.PictureBox1.TabStop = True
        '
        'lstTrail
        '
        Me.lstTrail.BackColor = System.Drawing.SystemColors.Window
        Me.lstTrail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTrail.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstTrail.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTrail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstTrail.ItemHeight = 14
        Me.lstTrail.Location = New System.Drawing.Point(429, -1)
        Me.lstTrail.Name = "lstTrail"
        Me.lstTrail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstTrail.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTrail.Size = New System.Drawing.Size(112, 72)
        Me.lstTrail.TabIndex = 33
        Me.lstTrail.TabStop = False
        '
        'lst60
        '
        Me.lst60.BackColor = System.Drawing.SystemColors.Window
        Me.lst60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst60.Cursor = System.Windows.Forms.Cursors.Default
        Me.lst60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lst60.ItemHeight = 14
        Me.lst60.Location = New System.Drawing.Point(384, -1)
        Me.lst60.Name = "lst60"
        Me.lst60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lst60.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lst60.Size = New System.Drawing.Size(70, 72)
        Me.lst60.TabIndex = 29
        '
        'lst50
        '
        Me.lst50.BackColor = System.Drawing.SystemColors.Window
        Me.lst50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst50.Cursor = System.Windows.Forms.Cursors.Default
        Me.lst50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lst50.ItemHeight = 14
        Me.lst50.Location = New System.Drawing.Point(337, -1)
        Me.lst50.Name = "lst50"
        Me.lst50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lst50.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lst50.Size = New System.Drawing.Size(70, 72)
        Me.lst50.TabIndex = 28
        '
        'lst40
        '
        Me.lst40.BackColor = System.Drawing.SystemColors.Window
        Me.lst40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst40.Cursor = System.Windows.Forms.Cursors.Default
        Me.lst40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lst40.ItemHeight = 14
        Me.lst40.Location = New System.Drawing.Point(290, -1)
        Me.lst40.Name = "lst40"
        Me.lst40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lst40.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lst40.Size = New System.Drawing.Size(73, 72)
        Me.lst40.TabIndex = 27
        '
        'lst30
        '
        Me.lst30.BackColor = System.Drawing.SystemColors.Window
        Me.lst30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst30.Cursor = System.Windows.Forms.Cursors.Default
        Me.lst30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lst30.ItemHeight = 14
        Me.lst30.Location = New System.Drawing.Point(245, -1)
        Me.lst30.Name = "lst30"
        Me.lst30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lst30.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lst30.Size = New System.Drawing.Size(73, 72)
        Me.lst30.TabIndex = 26
        '
        'lst20
        '
        Me.lst20.BackColor = System.Drawing.SystemColors.Window
        Me.lst20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst20.Cursor = System.Windows.Forms.Cursors.Default
        Me.lst20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lst20.ItemHeight = 14
        Me.lst20.Location = New System.Drawing.Point(199, -1)
        Me.lst20.Name = "lst20"
        Me.lst20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lst20.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lst20.Size = New System.Drawing.Size(70, 72)
        Me.lst20.TabIndex = 25
        '
        'lst10
        '
        Me.lst10.BackColor = System.Drawing.SystemColors.Window
        Me.lst10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lst10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lst10.ItemHeight = 14
        Me.lst10.Location = New System.Drawing.Point(152, -1)
        Me.lst10.Name = "lst10"
        Me.lst10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lst10.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lst10.Size = New System.Drawing.Size(72, 72)
        Me.lst10.TabIndex = 24
        '
        'lst5
        '
        Me.lst5.BackColor = System.Drawing.SystemColors.Window
        Me.lst5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lst5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lst5.ItemHeight = 14
        Me.lst5.Location = New System.Drawing.Point(104, -1)
        Me.lst5.Name = "lst5"
        Me.lst5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lst5.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lst5.Size = New System.Drawing.Size(70, 72)
        Me.lst5.TabIndex = 23
        '
        'lst0
        '
        Me.lst0.BackColor = System.Drawing.SystemColors.Window
        Me.lst0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lst0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lst0.ItemHeight = 14
        Me.lst0.Location = New System.Drawing.Point(55, -1)
        Me.lst0.Name = "lst0"
        Me.lst0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lst0.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lst0.Size = New System.Drawing.Size(72, 72)
        Me.lst0.TabIndex = 22
        '
        'lblPow450
        '
        Me.lblPow450.BackColor = System.Drawing.SystemColors.Window
        Me.lblPow450.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPow450.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPow450.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPow450.Location = New System.Drawing.Point(0, 40)
        Me.lblPow450.Name = "lblPow450"
        Me.lblPow450.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPow450.Size = New System.Drawing.Size(56, 25)
        Me.lblPow450.TabIndex = 34
        Me.lblPow450.Text = "lblPow450"
        '
        'lblPow300
        '
        Me.lblPow300.BackColor = System.Drawing.SystemColors.Window
        Me.lblPow300.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPow300.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPow300.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPow300.Location = New System.Drawing.Point(0, 26)
        Me.lblPow300.Name = "lblPow300"
        Me.lblPow300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPow300.Size = New System.Drawing.Size(56, 17)
        Me.lblPow300.TabIndex = 37
        Me.lblPow300.Text = "lblPow300"
        '
        'lblPow200
        '
        Me.lblPow200.BackColor = System.Drawing.SystemColors.Window
        Me.lblPow200.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPow200.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPow200.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPow200.Location = New System.Drawing.Point(0, 13)
        Me.lblPow200.Name = "lblPow200"
        Me.lblPow200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPow200.Size = New System.Drawing.Size(56, 17)
        Me.lblPow200.TabIndex = 36
        Me.lblPow200.Text = "lblPow200"
        '
        'lblPow100
        '
        Me.lblPow100.BackColor = System.Drawing.SystemColors.Window
        Me.lblPow100.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPow100.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPow100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPow100.Name = "lblPow100"
        Me.lblPow100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPow100.Size = New System.Drawing.Size(56, 17)
        Me.lblPow100.TabIndex = 35
        Me.lblPow100.Text = "lblPow100"
        '
        'lblTraPress
        '
        Me.lblTraPress.BackColor = System.Drawing.SystemColors.Window
        Me.lblTraPress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTraPress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTraPress.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraPress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTraPress.Location = New System.Drawing.Point(439, 92)
        Me.lblTraPress.Name = "lblTraPress"
        Me.lblTraPress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTraPress.Size = New System.Drawing.Size(111, 23)
        Me.lblTraPress.TabIndex = 31
        Me.lblTraPress.Text = "lblTraPress"
        Me.lblTraPress.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPrePressTra
        '
        Me.lblPrePressTra.BackColor = System.Drawing.SystemColors.Window
        Me.lblPrePressTra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrePressTra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrePressTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrePressTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPrePressTra.Location = New System.Drawing.Point(439, 59)
        Me.lblPrePressTra.Name = "lblPrePressTra"
        Me.lblPrePressTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrePressTra.Size = New System.Drawing.Size(112, 34)
        Me.lblPrePressTra.TabIndex = 32
        Me.lblPrePressTra.Text = "lblPrePressTra"
        '
        'lblpr60
        '
        Me.lblpr60.BackColor = System.Drawing.SystemColors.Window
        Me.lblpr60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblpr60.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblpr60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpr60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblpr60.Location = New System.Drawing.Point(393, 92)
        Me.lblpr60.Name = "lblpr60"
        Me.lblpr60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblpr60.Size = New System.Drawing.Size(48, 23)
        Me.lblpr60.TabIndex = 30
        Me.lblpr60.Text = "lblpr60"
        Me.lblpr60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblpr50
        '
        Me.lblpr50.BackColor = System.Drawing.SystemColors.Window
        Me.lblpr50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblpr50.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblpr50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpr50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblpr50.Location = New System.Drawing.Point(346, 92)
        Me.lblpr50.Name = "lblpr50"
        Me.lblpr50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblpr50.Size = New System.Drawing.Size(48, 23)
        Me.lblpr50.TabIndex = 17
        Me.lblpr50.Text = "lblpr50"
        Me.lblpr50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblpr40
        '
        Me.lblpr40.BackColor = System.Drawing.SystemColors.Window
        Me.lblpr40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblpr40.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblpr40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpr40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblpr40.Location = New System.Drawing.Point(300, 92)
        Me.lblpr40.Name = "lblpr40"
        Me.lblpr40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblpr40.Size = New System.Drawing.Size(47, 23)
        Me.lblpr40.TabIndex = 16
        Me.lblpr40.Text = "lblpr40"
        Me.lblpr40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblpr30
        '
        Me.lblpr30.BackColor = System.Drawing.SystemColors.Window
        Me.lblpr30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblpr30.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblpr30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpr30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblpr30.Location = New System.Drawing.Point(255, 92)
        Me.lblpr30.Name = "lblpr30"
        Me.lblpr30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblpr30.Size = New System.Drawing.Size(47, 23)
        Me.lblpr30.TabIndex = 15
        Me.lblpr30.Text = "lblpr30"
        Me.lblpr30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblpr20
        '
        Me.lblpr20.BackColor = System.Drawing.SystemColors.Window
        Me.lblpr20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblpr20.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblpr20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpr20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblpr20.Location = New System.Drawing.Point(209, 92)
        Me.lblpr20.Name = "lblpr20"
        Me.lblpr20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblpr20.Size = New System.Drawing.Size(47, 23)
        Me.lblpr20.TabIndex = 14
        Me.lblpr20.Text = "lblpr20"
        Me.lblpr20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblpr10
        '
        Me.lblpr10.BackColor = System.Drawing.SystemColors.Window
        Me.lblpr10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblpr10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblpr10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpr10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblpr10.Location = New System.Drawing.Point(162, 92)
        Me.lblpr10.Name = "lblpr10"
        Me.lblpr10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblpr10.Size = New System.Drawing.Size(48, 23)
        Me.lblpr10.TabIndex = 13
        Me.lblpr10.Text = "lblpr10"
        Me.lblpr10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblpr5
        '
        Me.lblpr5.BackColor = System.Drawing.SystemColors.Window
        Me.lblpr5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblpr5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblpr5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpr5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblpr5.Location = New System.Drawing.Point(114, 92)
        Me.lblpr5.Name = "lblpr5"
        Me.lblpr5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblpr5.Size = New System.Drawing.Size(49, 23)
        Me.lblpr5.TabIndex = 12
        Me.lblpr5.Text = "lblpr5"
        Me.lblpr5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblpr0
        '
        Me.lblpr0.BackColor = System.Drawing.SystemColors.Window
        Me.lblpr0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblpr0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblpr0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpr0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblpr0.Location = New System.Drawing.Point(64, 92)
        Me.lblpr0.Name = "lblpr0"
        Me.lblpr0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblpr0.Size = New System.Drawing.Size(51, 23)
        Me.lblpr0.TabIndex = 11
        Me.lblpr0.Text = "lblpr0"
        Me.lblpr0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblpress
        '
        Me.lblpress.BackColor = System.Drawing.SystemColors.Window
        Me.lblpress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblpress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblpress.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblpress.Location = New System.Drawing.Point(9, 92)
        Me.lblpress.Name = "lblpress"
        Me.lblpress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblpress.Size = New System.Drawing.Size(56, 23)
        Me.lblpress.TabIndex = 10
        Me.lblpress.Text = "lblpress"
        '
        'lblPrePress
        '
        Me.lblPrePress.BackColor = System.Drawing.SystemColors.Window
        Me.lblPrePress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrePress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrePress.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrePress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPrePress.Location = New System.Drawing.Point(9, 59)
        Me.lblPrePress.Name = "lblPrePress"
        Me.lblPrePress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrePress.Size = New System.Drawing.Size(432, 34)
        Me.lblPrePress.TabIndex = 9
        Me.lblPrePress.Text = "lblPrePress"
        '
        'lblTrailer
        '
        Me.lblTrailer.BackColor = System.Drawing.SystemColors.Window
        Me.lblTrailer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTrailer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTrailer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrailer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTrailer.Location = New System.Drawing.Point(439, 24)
        Me.lblTrailer.Name = "lblTrailer"
        Me.lblTrailer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTrailer.Size = New System.Drawing.Size(112, 36)
        Me.lblTrailer.TabIndex = 8
        Me.lblTrailer.Text = "lblTrailer"
        '
        'lblVehicle
        '
        Me.lblVehicle.BackColor = System.Drawing.SystemColors.Window
        Me.lblVehicle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVehicle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVehicle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVehicle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblVehicle.Location = New System.Drawing.Point(9, 24)
        Me.lblVehicle.Name = "lblVehicle"
        Me.lblVehicle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVehicle.Size = New System.Drawing.Size(432, 36)
        Me.lblVehicle.TabIndex = 7
        Me.lblVehicle.Text = "lblVehicle"
        '
        'lblAdjustPress
        '
        Me.lblAdjustPress.BackColor = System.Drawing.SystemColors.Window
        Me.lblAdjustPress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdjustPress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAdjustPress.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjustPress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblAdjustPress.Location = New System.Drawing.Point(16, 392)
        Me.lblAdjustPress.Name = "lblAdjustPress"
        Me.lblAdjustPress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAdjustPress.Size = New System.Drawing.Size(164, 28)
        Me.lblAdjustPress.TabIndex = 18
        Me.lblAdjustPress.Text = "lblAdjustPress"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(16, 440)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(443, 30)
        Me.lblInfo.TabIndex = 20
        Me.lblInfo.Text = "lblInfo"
        '
        'lblMessage1
        '
        Me.lblMessage1.BackColor = System.Drawing.SystemColors.Window
        Me.lblMessage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMessage1.Location = New System.Drawing.Point(16, 265)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage1.Size = New System.Drawing.Size(457, 120)
        Me.lblMessage1.TabIndex = 19
        Me.lblMessage1.Text = "lblMessage1"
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
        Me.lblHeader.Size = New System.Drawing.Size(577, 44)
        Me.lblHeader.TabIndex = 5
        Me.lblHeader.Text = "lblHeader"
        '
        'frmEvaluate
        '
        Me.AcceptButton = Me.cmdGraf
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(630, 468)
        Me.ControlBox = False
        Me.Controls.AddRange({Me.cmdFetch, Me.cmdChange, Me.lstAdjPress, Me.cmdExit, Me.cmdGraf, Me.frRetardation, Me.lblAdjustPress, Me.lblInfo, Me.lblMessage1, Me.lblHeader})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(7, 26)
        Me.MinimizeBox = False
        Me.Name = "frmEvaluate"
        Me.frRetardation.ResumeLayout(False)
        Me.PictureBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
