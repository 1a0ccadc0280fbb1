<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuestionSave
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(Disposing As Boolean)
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
	Public WithEvents chkTrailer As System.Windows.Forms.CheckBox
	Public WithEvents chkVehicle As System.Windows.Forms.CheckBox
	Public WithEvents lblMessage1 As System.Windows.Forms.Label
	Public WithEvents frSave As System.Windows.Forms.GroupBox
	Public WithEvents cmdYes As System.Windows.Forms.Button
	Public WithEvents cmdNo As System.Windows.Forms.Button
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.frSave = New System.Windows.Forms.GroupBox
        Me.chkTrailer = New System.Windows.Forms.CheckBox
        Me.chkVehicle = New System.Windows.Forms.CheckBox
        Me.lblMessage1 = New System.Windows.Forms.Label
        Me.cmdYes = New System.Windows.Forms.Button
        Me.cmdNo = New System.Windows.Forms.Button
        Me.lblInfo = New System.Windows.Forms.Label
        Me.lblHeader = New System.Windows.Forms.Label
        Me.frSave.SuspendLayout()
        Me.SuspendLayout()
        '
        'frSave
        '
        Me.frSave.BackColor = System.Drawing.SystemColors.Control
        Me.frSave.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkTrailer, Me.chkVehicle, Me.lblMessage1})
        Me.frSave.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frSave.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frSave.Location = New System.Drawing.Point(24, 96)
        Me.frSave.Name = "frSave"
        Me.frSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frSave.Size = New System.Drawing.Size(465, 190)
        Me.frSave.TabIndex = 6
        Me.frSave.TabStop = False
        Me.frSave.Text = "frSave"
        '
        'chkTrailer
        '
        Me.chkTrailer.BackColor = System.Drawing.SystemColors.Control
        Me.chkTrailer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkTrailer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTrailer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkTrailer.Location = New System.Drawing.Point(15, 136)
        Me.chkTrailer.Name = "chkTrailer"
        Me.chkTrailer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkTrailer.Size = New System.Drawing.Size(249, 25)
        Me.chkTrailer.TabIndex = 1
        Me.chkTrailer.Text = "chkTrailer"
        '
        'chkVehicle
        '
        Me.chkVehicle.BackColor = System.Drawing.SystemColors.Control
        Me.chkVehicle.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkVehicle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVehicle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkVehicle.Location = New System.Drawing.Point(15, 96)
        Me.chkVehicle.Name = "chkVehicle"
        Me.chkVehicle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkVehicle.Size = New System.Drawing.Size(249, 25)
        Me.chkVehicle.TabIndex = 0
        Me.chkVehicle.Text = "chkVehicle"
        '
        'lblMessage1
        '
        Me.lblMessage1.BackColor = System.Drawing.SystemColors.Control
        Me.lblMessage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMessage1.Location = New System.Drawing.Point(8, 32)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage1.Size = New System.Drawing.Size(425, 57)
        Me.lblMessage1.TabIndex = 7
        Me.lblMessage1.Text = "lblMessage1"
        '
        'cmdYes
        '
        Me.cmdYes.BackColor = System.Drawing.SystemColors.Control
        Me.cmdYes.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdYes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdYes.Location = New System.Drawing.Point(488, 304)
        Me.cmdYes.Name = "cmdYes"
        Me.cmdYes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdYes.Size = New System.Drawing.Size(137, 42)
        Me.cmdYes.TabIndex = 2
        Me.cmdYes.Text = "cmdYes"
        '
        'cmdNo
        '
        Me.cmdNo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNo.Location = New System.Drawing.Point(488, 360)
        Me.cmdNo.Name = "cmdNo"
        Me.cmdNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNo.Size = New System.Drawing.Size(137, 42)
        Me.cmdNo.TabIndex = 3
        Me.cmdNo.Text = "cmdNo"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(14, 424)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(593, 33)
        Me.lblInfo.TabIndex = 4
        Me.lblInfo.Text = "lblInfo"
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(14, 16)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(561, 57)
        Me.lblHeader.TabIndex = 5
        Me.lblHeader.Text = "lblHeader"
        '
        'frmQuestionSave
        '
        Me.AcceptButton = Me.cmdYes
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(630, 431)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.frSave, Me.cmdYes, Me.cmdNo, Me.lblInfo, Me.lblHeader})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(7, 26)
        Me.MinimizeBox = False
        Me.Name = "frmQuestionSave"
        Me.frSave.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region


End Class
