<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmChange
#Region "Windows Form Designer generated code "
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
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdTrailer As System.Windows.Forms.Button
	Public WithEvents cmdVehicle As System.Windows.Forms.Button
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdExit = New System.Windows.Forms.Button
		Me.cmdTrailer = New System.Windows.Forms.Button
		Me.cmdVehicle = New System.Windows.Forms.Button
		Me.lblInfo = New System.Windows.Forms.Label
		Me.lblHeader = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(288, 112)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(121, 44)
		Me.cmdExit.TabIndex = 2
		Me.cmdExit.Text = "cmdExit"
		Me.cmdTrailer.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTrailer.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTrailer.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTrailer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTrailer.Location = New System.Drawing.Point(152, 112)
		Me.cmdTrailer.Name = "cmdTrailer"
		Me.cmdTrailer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTrailer.Size = New System.Drawing.Size(124, 44)
		Me.cmdTrailer.TabIndex = 1
		Me.cmdTrailer.Text = "cmdTrailer"
		Me.cmdVehicle.BackColor = System.Drawing.SystemColors.Control
		Me.cmdVehicle.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdVehicle.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdVehicle.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdVehicle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdVehicle.Location = New System.Drawing.Point(16, 112)
		Me.cmdVehicle.Name = "cmdVehicle"
		Me.cmdVehicle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdVehicle.Size = New System.Drawing.Size(121, 44)
		Me.cmdVehicle.TabIndex = 0
		Me.cmdVehicle.Text = "cmdVehicle"
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(14, 184)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(395, 30)
		Me.lblInfo.TabIndex = 4
		Me.lblInfo.Text = "lblInfo"
		Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeader.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblHeader.Location = New System.Drawing.Point(16, 13)
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeader.Size = New System.Drawing.Size(393, 69)
		Me.lblHeader.TabIndex = 3
		Me.lblHeader.Text = "lblHeader"
		Me.AcceptButton = Me.cmdExit
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.CancelButton = Me.cmdVehicle
		Me.ClientSize = New System.Drawing.Size(420, 225)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdExit, Me.cmdTrailer, Me.cmdVehicle, Me.lblInfo, Me.lblHeader})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(102, 121)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmChange"
		Me.ShowInTaskbar = False
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
