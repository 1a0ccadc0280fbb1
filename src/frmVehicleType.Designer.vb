Partial Class frmVehicleType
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
	Public WithEvents lstAxleNo As System.Windows.Forms.ListBox
	Public WithEvents fraAxle As System.Windows.Forms.GroupBox
	Public WithEvents lstProd As System.Windows.Forms.ListBox
	Public WithEvents fraTypeProd As System.Windows.Forms.GroupBox
	Public WithEvents frVehicle As System.Windows.Forms.GroupBox
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdContinue As System.Windows.Forms.Button
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.frVehicle = New System.Windows.Forms.GroupBox()
        Me.fraAxle = New System.Windows.Forms.GroupBox()
        Me.lstAxleNo = New System.Windows.Forms.ListBox()
        Me.fraTypeProd = New System.Windows.Forms.GroupBox()
        Me.lstProd = New System.Windows.Forms.ListBox()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdContinue = New System.Windows.Forms.Button()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.frVehicle.SuspendLayout()
        Me.fraAxle.SuspendLayout()
        Me.fraTypeProd.SuspendLayout()
        Me.SuspendLayout()
        '
        'frVehicle
        '
        Me.frVehicle.BackColor = System.Drawing.SystemColors.Control
        Me.frVehicle.Controls.AddRange(New System.Windows.Forms.Control() {Me.fraAxle, Me.fraTypeProd})
        Me.frVehicle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frVehicle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frVehicle.Location = New System.Drawing.Point(19, 104)
        Me.frVehicle.Name = "frVehicle"
        Me.frVehicle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frVehicle.Size = New System.Drawing.Size(444, 249)
        Me.frVehicle.TabIndex = 7
        Me.frVehicle.TabStop = False
        Me.frVehicle.Text = "frVehicle"
        '
        'fraAxle
        '
        Me.fraAxle.BackColor = System.Drawing.SystemColors.Control
        Me.fraAxle.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstAxleNo})
        Me.fraAxle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAxle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraAxle.Location = New System.Drawing.Point(16, 136)
        Me.fraAxle.Name = "fraAxle"
        Me.fraAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraAxle.Size = New System.Drawing.Size(409, 97)
        Me.fraAxle.TabIndex = 6
        Me.fraAxle.TabStop = False
        Me.fraAxle.Text = "fraAxle"
        '
        'lstAxleNo
        '
        Me.lstAxleNo.BackColor = System.Drawing.SystemColors.Window
        Me.lstAxleNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstAxleNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstAxleNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstAxleNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstAxleNo.ItemHeight = 14
        Me.lstAxleNo.Location = New System.Drawing.Point(272, 24)
        Me.lstAxleNo.Name = "lstAxleNo"
        Me.lstAxleNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstAxleNo.Size = New System.Drawing.Size(122, 44)
        Me.lstAxleNo.TabIndex = 1
        '
        'fraTypeProd
        '
        Me.fraTypeProd.BackColor = System.Drawing.SystemColors.Control
        Me.fraTypeProd.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstProd})
        Me.fraTypeProd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTypeProd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraTypeProd.Location = New System.Drawing.Point(16, 32)
        Me.fraTypeProd.Name = "fraTypeProd"
        Me.fraTypeProd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTypeProd.Size = New System.Drawing.Size(409, 97)
        Me.fraTypeProd.TabIndex = 8
        Me.fraTypeProd.TabStop = False
        Me.fraTypeProd.Text = "fraTypeProd"
        '
        'lstProd
        '
        Me.lstProd.BackColor = System.Drawing.SystemColors.Window
        Me.lstProd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstProd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstProd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstProd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstProd.ItemHeight = 14
        Me.lstProd.Location = New System.Drawing.Point(272, 24)
        Me.lstProd.Name = "lstProd"
        Me.lstProd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstProd.Size = New System.Drawing.Size(121, 44)
        Me.lstProd.TabIndex = 0
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(480, 360)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(145, 41)
        Me.cmdExit.TabIndex = 3
        Me.cmdExit.Text = "cmdExit"
        '
        'cmdContinue
        '
        Me.cmdContinue.BackColor = System.Drawing.SystemColors.Control
        Me.cmdContinue.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdContinue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdContinue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdContinue.Location = New System.Drawing.Point(480, 312)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdContinue.Size = New System.Drawing.Size(145, 41)
        Me.cmdContinue.TabIndex = 2
        Me.cmdContinue.Text = "cmdContinue"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(19, 414)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(599, 34)
        Me.lblInfo.TabIndex = 5
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(24, 16)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(593, 49)
        Me.lblHeader.TabIndex = 4
        '
        'frmVehicleType
        '
        Me.AcceptButton = Me.cmdContinue
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(634, 518)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.frVehicle, Me.cmdExit, Me.cmdContinue, Me.lblInfo, Me.lblHeader})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(7, 26)
        Me.MinimizeBox = False
        Me.Name = "frmVehicleType"
        Me.frVehicle.ResumeLayout(False)
        Me.fraAxle.ResumeLayout(False)
        Me.fraTypeProd.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
