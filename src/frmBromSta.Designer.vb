Partial Class frmBromSta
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
    Public WithEvents picMIRALIOLoggo As System.Windows.Forms.PictureBox
    Public WithEvents cmdSavePrn As System.Windows.Forms.Button
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Public WithEvents cmdTables As System.Windows.Forms.Button
    Public WithEvents cmdEvaluate As System.Windows.Forms.Button
    Public WithEvents cmdTrailer As System.Windows.Forms.Button
    Public WithEvents cmdVehicle As System.Windows.Forms.Button
    Public WithEvents img1024768 As System.Windows.Forms.PictureBox
    Public WithEvents img800600 As System.Windows.Forms.PictureBox
    Public WithEvents lblInfo As System.Windows.Forms.Label
    Public WithEvents lblHeader As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmBromSta))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.picMIRALIOLoggo = New System.Windows.Forms.PictureBox()
		Me.cmdSavePrn = New System.Windows.Forms.Button()
		Me.cmdExit = New System.Windows.Forms.Button()
		Me.cmdTables = New System.Windows.Forms.Button()
		Me.cmdEvaluate = New System.Windows.Forms.Button()
		Me.cmdTrailer = New System.Windows.Forms.Button()
		Me.cmdVehicle = New System.Windows.Forms.Button()
		Me.img1024768 = New System.Windows.Forms.PictureBox()
		Me.img800600 = New System.Windows.Forms.PictureBox()
		Me.lblInfo = New System.Windows.Forms.Label()
		Me.lblHeader = New System.Windows.Forms.Label()
		Me.Image1 = New System.Windows.Forms.PictureBox()
		Me.SuspendLayout()
		Me.picMIRALIOLoggo.BackColor = System.Drawing.SystemColors.Control
		Me.picMIRALIOLoggo.Cursor = System.Windows.Forms.Cursors.Default
		Me.picMIRALIOLoggo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.picMIRALIOLoggo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.picMIRALIOLoggo.Image = CType(resources.GetObject("picMIRALIOLoggo.Image"), System.Drawing.Bitmap)
		Me.picMIRALIOLoggo.Location = New System.Drawing.Point(464, 16)
		Me.picMIRALIOLoggo.Name = "picMIRALIOLoggo"
		Me.picMIRALIOLoggo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.picMIRALIOLoggo.Size = New System.Drawing.Size(145, 57)
		Me.picMIRALIOLoggo.TabIndex = 8
		Me.picMIRALIOLoggo.TabStop = False
		Me.cmdSavePrn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSavePrn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSavePrn.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSavePrn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSavePrn.Location = New System.Drawing.Point(456, 284)
		Me.cmdSavePrn.Name = "cmdSavePrn"
		Me.cmdSavePrn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSavePrn.Size = New System.Drawing.Size(175, 45)
		Me.cmdSavePrn.TabIndex = 4
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(456, 349)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(175, 45)
		Me.cmdExit.TabIndex = 5
		Me.cmdTables.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTables.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTables.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTables.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTables.Location = New System.Drawing.Point(456, 232)
		Me.cmdTables.Name = "cmdTables"
		Me.cmdTables.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTables.Size = New System.Drawing.Size(175, 45)
		Me.cmdTables.TabIndex = 3
		Me.cmdEvaluate.BackColor = System.Drawing.SystemColors.Control
		Me.cmdEvaluate.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdEvaluate.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdEvaluate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdEvaluate.Location = New System.Drawing.Point(456, 184)
		Me.cmdEvaluate.Name = "cmdEvaluate"
		Me.cmdEvaluate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdEvaluate.Size = New System.Drawing.Size(175, 45)
		Me.cmdEvaluate.TabIndex = 2
		Me.cmdTrailer.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTrailer.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTrailer.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTrailer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTrailer.Location = New System.Drawing.Point(456, 134)
		Me.cmdTrailer.Name = "cmdTrailer"
		Me.cmdTrailer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTrailer.Size = New System.Drawing.Size(175, 45)
		Me.cmdTrailer.TabIndex = 1
		Me.cmdVehicle.BackColor = System.Drawing.SystemColors.Control
		Me.cmdVehicle.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdVehicle.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdVehicle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdVehicle.Location = New System.Drawing.Point(456, 84)
		Me.cmdVehicle.Name = "cmdVehicle"
		Me.cmdVehicle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdVehicle.Size = New System.Drawing.Size(175, 45)
		Me.cmdVehicle.TabIndex = 0
		Me.img1024768.Cursor = System.Windows.Forms.Cursors.Default
		Me.img1024768.Image = CType(resources.GetObject("img1024768.Image"), System.Drawing.Bitmap)
		Me.img1024768.Location = New System.Drawing.Point(48, 88)
		Me.img1024768.Name = "img1024768"
		Me.img1024768.Size = New System.Drawing.Size(640, 379)
		Me.img1024768.TabIndex = 9
		Me.img1024768.TabStop = False
		Me.img1024768.Visible = False
		Me.img800600.Cursor = System.Windows.Forms.Cursors.Default
		Me.img800600.Image = CType(resources.GetObject("img800600.Image"), System.Drawing.Bitmap)
		Me.img800600.Location = New System.Drawing.Point(24, 88)
		Me.img800600.Name = "img800600"
		Me.img800600.Size = New System.Drawing.Size(512, 304)
		Me.img800600.TabIndex = 10
		Me.img800600.TabStop = False
		Me.img800600.Visible = False
		Me.lblInfo.BackColor = System.Drawing.Color.Transparent
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(18, 414)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(585, 31)
		Me.lblInfo.TabIndex = 7
		Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeader.Font = New System.Drawing.Font("Arial", 24!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblHeader.Location = New System.Drawing.Point(24, 8)
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeader.Size = New System.Drawing.Size(425, 69)
		Me.lblHeader.TabIndex = 6
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Bitmap)
		Me.Image1.Location = New System.Drawing.Point(16, 80)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(425, 245)
		Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Image1.TabIndex = 11
		Me.Image1.TabStop = False
		Me.Image1.Visible = False
		Me.AcceptButton = Me.cmdExit
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.CancelButton = Me.cmdExit
		Me.ClientSize = New System.Drawing.Size(632, 455)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {lblInfo, picMIRALIOLoggo, cmdSavePrn, cmdExit, cmdTables, cmdEvaluate, cmdTrailer, cmdVehicle, img1024768, img800600, lblHeader, Image1})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(7, 45)
		Me.Name = "frmBromSta"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
