Partial Class frmFetchTruck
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
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdContinue As System.Windows.Forms.Button
	Public WithEvents lstRegNo As System.Windows.Forms.ListBox
	Public WithEvents lstDescrip As System.Windows.Forms.ListBox
	Public WithEvents lblRegNo As System.Windows.Forms.Label
	Public WithEvents lblDescrip As System.Windows.Forms.Label
	Public WithEvents fraMessage1 As System.Windows.Forms.GroupBox
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Timer1 = New System.Windows.Forms.Timer(components)
		Me.cmdExit = New System.Windows.Forms.Button
		Me.cmdContinue = New System.Windows.Forms.Button
		Me.fraMessage1 = New System.Windows.Forms.GroupBox
		Me.lstRegNo = New System.Windows.Forms.ListBox
		Me.lstDescrip = New System.Windows.Forms.ListBox
		Me.lblRegNo = New System.Windows.Forms.Label
		Me.lblDescrip = New System.Windows.Forms.Label
		Me.lblInfo = New System.Windows.Forms.Label
		Me.lblHeader = New System.Windows.Forms.Label
		Me.fraMessage1.SuspendLayout()
		Me.SuspendLayout()
		Me.Timer1.Interval = 1
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(480, 360)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(137, 41)
		Me.cmdExit.TabIndex = 2
		Me.cmdExit.Text = "cmdExit"
		Me.cmdContinue.BackColor = System.Drawing.SystemColors.Control
		Me.cmdContinue.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdContinue.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdContinue.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdContinue.Location = New System.Drawing.Point(480, 312)
		Me.cmdContinue.Name = "cmdContinue"
		Me.cmdContinue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdContinue.Size = New System.Drawing.Size(137, 41)
		Me.cmdContinue.TabIndex = 1
		Me.cmdContinue.Text = "cmdContinue"
		Me.fraMessage1.BackColor = System.Drawing.SystemColors.Control
		Me.fraMessage1.Controls.AddRange(New System.Windows.Forms.Control(){Me.lstRegNo, Me.lblRegNo, Me.lblDescrip, Me.lstDescrip})
		Me.fraMessage1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMessage1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraMessage1.Location = New System.Drawing.Point(8, 112)
		Me.fraMessage1.Name = "fraMessage1"
		Me.fraMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMessage1.Size = New System.Drawing.Size(481, 151)
		Me.fraMessage1.TabIndex = 4
		Me.fraMessage1.TabStop = False
		Me.fraMessage1.Text = "fraMessage1"
		Me.lstRegNo.BackColor = System.Drawing.SystemColors.Window
		Me.lstRegNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstRegNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstRegNo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstRegNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstRegNo.ItemHeight = 14
		Me.lstRegNo.Location = New System.Drawing.Point(268, 52)
		Me.lstRegNo.Name = "lstRegNo"
		Me.lstRegNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstRegNo.Size = New System.Drawing.Size(106, 72)
		Me.lstRegNo.TabIndex = 0
		Me.lstDescrip.BackColor = System.Drawing.SystemColors.Window
		Me.lstDescrip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstDescrip.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstDescrip.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstDescrip.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstDescrip.ItemHeight = 14
		Me.lstDescrip.Location = New System.Drawing.Point(23, 52)
		Me.lstDescrip.Name = "lstDescrip"
		Me.lstDescrip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstDescrip.Size = New System.Drawing.Size(246, 72)
		Me.lstDescrip.TabIndex = 8
		Me.lblRegNo.BackColor = System.Drawing.SystemColors.Window
		Me.lblRegNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblRegNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRegNo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRegNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblRegNo.Location = New System.Drawing.Point(268, 27)
		Me.lblRegNo.Name = "lblRegNo"
		Me.lblRegNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRegNo.Size = New System.Drawing.Size(106, 26)
		Me.lblRegNo.TabIndex = 10
		Me.lblRegNo.Text = "lblRegNo"
		Me.lblDescrip.BackColor = System.Drawing.SystemColors.Window
		Me.lblDescrip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblDescrip.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDescrip.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDescrip.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblDescrip.Location = New System.Drawing.Point(23, 27)
		Me.lblDescrip.Name = "lblDescrip"
		Me.lblDescrip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDescrip.Size = New System.Drawing.Size(246, 26)
		Me.lblDescrip.TabIndex = 9
		Me.lblDescrip.Text = "lblDescrip"
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(14, 412)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(590, 36)
		Me.lblInfo.TabIndex = 5
		Me.lblInfo.Text = "lblInfo"
		Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblHeader.Location = New System.Drawing.Point(14, 22)
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeader.Size = New System.Drawing.Size(587, 49)
		Me.lblHeader.TabIndex = 3
		Me.lblHeader.Text = "lblHeader"
		Me.AcceptButton = Me.cmdContinue
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.ClientSize = New System.Drawing.Size(630, 425)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control(){Me.cmdExit, Me.cmdContinue, Me.fraMessage1, Me.lblInfo, Me.lblHeader})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(7, 26)
		Me.MinimizeBox = False
		Me.Name = "frmFetchTruck"
		Me.fraMessage1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
