Option Strict Off
Option Explicit On
Partial Class frmLawDemands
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
	Public WithEvents lstLawDem As System.Windows.Forms.ListBox
	Public WithEvents fraLawDemands As System.Windows.Forms.GroupBox
	Public WithEvents cmdContinue As System.Windows.Forms.Button
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.fraLawDemands = New System.Windows.Forms.GroupBox
		Me.lstLawDem = New System.Windows.Forms.ListBox
		Me.cmdContinue = New System.Windows.Forms.Button
		Me.cmdExit = New System.Windows.Forms.Button
		Me.lblInfo = New System.Windows.Forms.Label
		Me.lblHeader = New System.Windows.Forms.Label
		Me.fraLawDemands.SuspendLayout()
		Me.SuspendLayout()
		Me.fraLawDemands.BackColor = System.Drawing.SystemColors.Control
		Me.fraLawDemands.Controls.AddRange(New System.Windows.Forms.Control(){Me.lstLawDem})
		Me.fraLawDemands.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraLawDemands.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraLawDemands.Location = New System.Drawing.Point(24, 96)
		Me.fraLawDemands.Name = "fraLawDemands"
		Me.fraLawDemands.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraLawDemands.Size = New System.Drawing.Size(433, 151)
		Me.fraLawDemands.TabIndex = 3
		Me.fraLawDemands.TabStop = False
		Me.fraLawDemands.Text = "fraLawDemands"
		Me.lstLawDem.BackColor = System.Drawing.SystemColors.Window
		Me.lstLawDem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstLawDem.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstLawDem.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstLawDem.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstLawDem.ItemHeight = 14
		Me.lstLawDem.Location = New System.Drawing.Point(23, 40)
		Me.lstLawDem.Name = "lstLawDem"
		Me.lstLawDem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstLawDem.Size = New System.Drawing.Size(385, 72)
		Me.lstLawDem.TabIndex = 0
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
		Me.lblHeader.TabIndex = 4
		Me.lblHeader.Text = "lblHeader"
		Me.AcceptButton = Me.cmdContinue
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.ClientSize = New System.Drawing.Size(630, 455)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control(){Me.fraLawDemands, Me.cmdContinue, Me.cmdExit, Me.lblInfo, Me.lblHeader})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(7, 26)
		Me.MinimizeBox = False
		Me.Name = "frmLawDemands"
		Me.fraLawDemands.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
