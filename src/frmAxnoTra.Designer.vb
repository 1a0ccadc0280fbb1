Partial Class frmAxnoTra
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdExit = New System.Windows.Forms.Button
		Me.cmdContinue = New System.Windows.Forms.Button
		Me.frAxnoTra = New System.Windows.Forms.GroupBox
		Me.lstAxno = New System.Windows.Forms.ListBox
		Me.lblInfo = New System.Windows.Forms.Label
		Me.lblHeader = New System.Windows.Forms.Label
		Me.frAxnoTra.SuspendLayout()
		Me.SuspendLayout()
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(467, 360)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(137, 41)
		Me.cmdExit.TabIndex = 2
		Me.cmdExit.Text = "cmdExit"
		Me.cmdContinue.BackColor = System.Drawing.SystemColors.Control
		Me.cmdContinue.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdContinue.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdContinue.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdContinue.Location = New System.Drawing.Point(467, 312)
		Me.cmdContinue.Name = "cmdContinue"
		Me.cmdContinue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdContinue.Size = New System.Drawing.Size(137, 41)
		Me.cmdContinue.TabIndex = 1
		Me.cmdContinue.Text = "cmdContinue"
		Me.frAxnoTra.BackColor = System.Drawing.SystemColors.Control
		Me.frAxnoTra.Controls.AddRange(New System.Windows.Forms.Control(){Me.lstAxno})
		Me.frAxnoTra.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frAxnoTra.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frAxnoTra.Location = New System.Drawing.Point(8, 152)
		Me.frAxnoTra.Name = "frAxnoTra"
		Me.frAxnoTra.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frAxnoTra.Size = New System.Drawing.Size(457, 82)
		Me.frAxnoTra.TabIndex = 4
		Me.frAxnoTra.TabStop = False
		Me.frAxnoTra.Text = "frAxnoTra"
		Me.lstAxno.BackColor = System.Drawing.SystemColors.Window
		Me.lstAxno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstAxno.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstAxno.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstAxno.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstAxno.ItemHeight = 14
		Me.lstAxno.Location = New System.Drawing.Point(344, 24)
		Me.lstAxno.Name = "lstAxno"
		Me.lstAxno.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstAxno.Size = New System.Drawing.Size(90, 30)
		Me.lstAxno.TabIndex = 0
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(13, 420)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(582, 34)
		Me.lblInfo.TabIndex = 5
		Me.lblInfo.Text = "lblInfo"
		Me.lblHeader.BackColor = System.Drawing.Color.Transparent
		Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblHeader.Location = New System.Drawing.Point(13, 16)
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeader.Size = New System.Drawing.Size(577, 49)
		Me.lblHeader.TabIndex = 3
		Me.lblHeader.Text = "lblHeader"
		Me.AcceptButton = Me.cmdContinue
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.ClientSize = New System.Drawing.Size(630, 464)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control(){Me.cmdExit, Me.cmdContinue, Me.frAxnoTra, Me.lblInfo, Me.lblHeader})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(7, 26)
		Me.Name = "frmAxnoTra"
		Me.frAxnoTra.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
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
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdContinue As System.Windows.Forms.Button
	Public WithEvents lstAxno As System.Windows.Forms.ListBox
	Public WithEvents frAxnoTra As System.Windows.Forms.GroupBox
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
#End Region 
End Class
