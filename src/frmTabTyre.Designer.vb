Partial Class frmTabTyre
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

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.frTyre = New System.Windows.Forms.GroupBox
		Me.lstFactor = New System.Windows.Forms.ListBox
		Me.lstRadie = New System.Windows.Forms.ListBox
		Me.lstDiam = New System.Windows.Forms.ListBox
		Me.lblRadie = New System.Windows.Forms.Label
		Me.lblDiam = New System.Windows.Forms.Label
		Me.lblFactor = New System.Windows.Forms.Label
		Me.lblMessage1 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.frNewData = New System.Windows.Forms.GroupBox
		Me.tbRadie = New System.Windows.Forms.TextBox
		Me.tbDiam = New System.Windows.Forms.TextBox
		Me.tbFactor = New System.Windows.Forms.TextBox
		Me.lblNewRadie = New System.Windows.Forms.Label
		Me.lblNewDiam = New System.Windows.Forms.Label
		Me.lblNewFactor = New System.Windows.Forms.Label
		Me.lblMessage2 = New System.Windows.Forms.Label
		Me.cmdAdd = New System.Windows.Forms.Button
		Me.cmdDelete = New System.Windows.Forms.Button
		Me.cmdExit = New System.Windows.Forms.Button
		Me.Timer1 = New System.Windows.Forms.Timer(components)
		Me.lblHeader = New System.Windows.Forms.Label
		Me.lblInfo = New System.Windows.Forms.Label
		Me.Frame3.SuspendLayout()
		Me.frTyre.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.frNewData.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.AddRange(New System.Windows.Forms.Control() {Me.frTyre, Me.lblMessage1})
		Me.Frame3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame3.Location = New System.Drawing.Point(8, 48)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(481, 185)
		Me.Frame3.TabIndex = 23
		Me.Frame3.TabStop = False
		'
		'frTyre
		'
		Me.frTyre.BackColor = System.Drawing.SystemColors.Control
		Me.frTyre.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstFactor, Me.lblRadie, Me.lblDiam, Me.lblFactor, Me.lstRadie, Me.lstDiam})
		Me.frTyre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frTyre.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frTyre.Location = New System.Drawing.Point(8, 64)
		Me.frTyre.Name = "frTyre"
		Me.frTyre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frTyre.Size = New System.Drawing.Size(465, 114)
		Me.frTyre.TabIndex = 24
		Me.frTyre.TabStop = False
		Me.frTyre.Text = "frTyre"
		'
		'lstFactor
		'
		Me.lstFactor.BackColor = System.Drawing.SystemColors.Window
		Me.lstFactor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstFactor.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstFactor.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstFactor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstFactor.ItemHeight = 14
		Me.lstFactor.Location = New System.Drawing.Point(248, 48)
		Me.lstFactor.Name = "lstFactor"
		Me.lstFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstFactor.Size = New System.Drawing.Size(106, 44)
		Me.lstFactor.TabIndex = 0
		'
		'lstRadie
		'
		Me.lstRadie.BackColor = System.Drawing.SystemColors.Window
		Me.lstRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstRadie.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstRadie.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstRadie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstRadie.ItemHeight = 14
		Me.lstRadie.Location = New System.Drawing.Point(160, 48)
		Me.lstRadie.Name = "lstRadie"
		Me.lstRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstRadie.Size = New System.Drawing.Size(107, 44)
		Me.lstRadie.TabIndex = 10
		'
		'lstDiam
		'
		Me.lstDiam.BackColor = System.Drawing.SystemColors.Window
		Me.lstDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstDiam.ItemHeight = 14
		Me.lstDiam.Location = New System.Drawing.Point(8, 48)
		Me.lstDiam.Name = "lstDiam"
		Me.lstDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstDiam.Size = New System.Drawing.Size(174, 44)
		Me.lstDiam.TabIndex = 11
		'
		'lblRadie
		'
		Me.lblRadie.BackColor = System.Drawing.SystemColors.Window
		Me.lblRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblRadie.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRadie.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRadie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblRadie.Location = New System.Drawing.Point(160, 24)
		Me.lblRadie.Name = "lblRadie"
		Me.lblRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRadie.Size = New System.Drawing.Size(89, 25)
		Me.lblRadie.TabIndex = 12
		Me.lblRadie.Text = "lblRadie"
		'
		'lblDiam
		'
		Me.lblDiam.BackColor = System.Drawing.SystemColors.Window
		Me.lblDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblDiam.Location = New System.Drawing.Point(8, 24)
		Me.lblDiam.Name = "lblDiam"
		Me.lblDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDiam.Size = New System.Drawing.Size(153, 25)
		Me.lblDiam.TabIndex = 14
		Me.lblDiam.Text = "lblDiam"
		'
		'lblFactor
		'
		Me.lblFactor.BackColor = System.Drawing.SystemColors.Window
		Me.lblFactor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblFactor.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFactor.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFactor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblFactor.Location = New System.Drawing.Point(248, 24)
		Me.lblFactor.Name = "lblFactor"
		Me.lblFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFactor.Size = New System.Drawing.Size(106, 25)
		Me.lblFactor.TabIndex = 15
		Me.lblFactor.Text = "lblFactor"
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
		Me.lblMessage1.Size = New System.Drawing.Size(467, 44)
		Me.lblMessage1.TabIndex = 16
		Me.lblMessage1.Text = "lblMessage1"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.AddRange(New System.Windows.Forms.Control() {Me.frNewData, Me.lblMessage2})
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame1.Location = New System.Drawing.Point(6, 240)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(481, 201)
		Me.Frame1.TabIndex = 17
		Me.Frame1.TabStop = False
		'
		'frNewData
		'
		Me.frNewData.BackColor = System.Drawing.SystemColors.Control
		Me.frNewData.Controls.AddRange(New System.Windows.Forms.Control() {Me.tbRadie, Me.tbDiam, Me.tbFactor, Me.lblNewRadie, Me.lblNewDiam, Me.lblNewFactor})
		Me.frNewData.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frNewData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frNewData.Location = New System.Drawing.Point(8, 88)
		Me.frNewData.Name = "frNewData"
		Me.frNewData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frNewData.Size = New System.Drawing.Size(465, 105)
		Me.frNewData.TabIndex = 18
		Me.frNewData.TabStop = False
		Me.frNewData.Text = "frNewData"
		'
		'tbRadie
		'
		Me.tbRadie.AcceptsReturn = True
		Me.tbRadie.AutoSize = False
		Me.tbRadie.BackColor = System.Drawing.SystemColors.Window
		Me.tbRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tbRadie.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbRadie.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbRadie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbRadie.Location = New System.Drawing.Point(134, 48)
		Me.tbRadie.MaxLength = 0
		Me.tbRadie.Name = "tbRadie"
		Me.tbRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbRadie.Size = New System.Drawing.Size(146, 23)
		Me.tbRadie.TabIndex = 2
		Me.tbRadie.Text = ""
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
		Me.tbDiam.Location = New System.Drawing.Point(134, 24)
		Me.tbDiam.MaxLength = 0
		Me.tbDiam.Name = "tbDiam"
		Me.tbDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbDiam.Size = New System.Drawing.Size(146, 23)
		Me.tbDiam.TabIndex = 1
		Me.tbDiam.Text = ""
		'
		'tbFactor
		'
		Me.tbFactor.AcceptsReturn = True
		Me.tbFactor.AutoSize = False
		Me.tbFactor.BackColor = System.Drawing.SystemColors.Window
		Me.tbFactor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tbFactor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbFactor.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbFactor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbFactor.Location = New System.Drawing.Point(134, 72)
		Me.tbFactor.MaxLength = 0
		Me.tbFactor.Name = "tbFactor"
		Me.tbFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbFactor.Size = New System.Drawing.Size(146, 23)
		Me.tbFactor.TabIndex = 3
		Me.tbFactor.Text = ""
		'
		'lblNewRadie
		'
		Me.lblNewRadie.BackColor = System.Drawing.SystemColors.Window
		Me.lblNewRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNewRadie.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNewRadie.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNewRadie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNewRadie.Location = New System.Drawing.Point(8, 48)
		Me.lblNewRadie.Name = "lblNewRadie"
		Me.lblNewRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNewRadie.Size = New System.Drawing.Size(120, 23)
		Me.lblNewRadie.TabIndex = 21
		Me.lblNewRadie.Text = "lblNewRadie"
		'
		'lblNewDiam
		'
		Me.lblNewDiam.BackColor = System.Drawing.SystemColors.Window
		Me.lblNewDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNewDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNewDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNewDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNewDiam.Location = New System.Drawing.Point(8, 24)
		Me.lblNewDiam.Name = "lblNewDiam"
		Me.lblNewDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNewDiam.Size = New System.Drawing.Size(120, 23)
		Me.lblNewDiam.TabIndex = 20
		Me.lblNewDiam.Text = "lblNewDiam"
		'
		'lblNewFactor
		'
		Me.lblNewFactor.BackColor = System.Drawing.SystemColors.Window
		Me.lblNewFactor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNewFactor.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNewFactor.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNewFactor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNewFactor.Location = New System.Drawing.Point(8, 72)
		Me.lblNewFactor.Name = "lblNewFactor"
		Me.lblNewFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNewFactor.Size = New System.Drawing.Size(120, 23)
		Me.lblNewFactor.TabIndex = 19
		Me.lblNewFactor.Text = "lblNewFactor"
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
		Me.lblMessage2.Size = New System.Drawing.Size(465, 65)
		Me.lblMessage2.TabIndex = 22
		Me.lblMessage2.Text = "lblMessage2"
		'
		'cmdAdd
		'
		Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAdd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAdd.Location = New System.Drawing.Point(496, 344)
		Me.cmdAdd.Name = "cmdAdd"
		Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAdd.Size = New System.Drawing.Size(137, 41)
		Me.cmdAdd.TabIndex = 4
		Me.cmdAdd.Text = "cmdAdd"
		'
		'cmdDelete
		'
		Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDelete.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDelete.Location = New System.Drawing.Point(496, 296)
		Me.cmdDelete.Name = "cmdDelete"
		Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDelete.Size = New System.Drawing.Size(137, 41)
		Me.cmdDelete.TabIndex = 5
		Me.cmdDelete.Text = "cmdDelete"
		'
		'cmdExit
		'
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(496, 392)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(137, 43)
		Me.cmdExit.TabIndex = 6
		Me.cmdExit.Text = "cmdExit"
		'
		'Timer1
		'
		Me.Timer1.Interval = 1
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
		Me.lblHeader.Size = New System.Drawing.Size(617, 33)
		Me.lblHeader.TabIndex = 9
		Me.lblHeader.Text = "lblHeader"
		'
		'lblInfo
		'
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(16, 447)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(617, 27)
		Me.lblInfo.TabIndex = 13
		Me.lblInfo.Text = "lblInfo"
		'
		'frmTabTyre
		'
		Me.AcceptButton = Me.cmdDelete
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.ClientSize = New System.Drawing.Size(632, 461)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Frame3, Me.Frame1, Me.cmdAdd, Me.cmdDelete, Me.cmdExit, Me.lblHeader, Me.lblInfo})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(8, 27)
		Me.MinimizeBox = False
		Me.Name = "frmTabTyre"
		Me.Frame3.ResumeLayout(False)
		Me.frTyre.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.frNewData.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents lstFactor As System.Windows.Forms.ListBox
	Public WithEvents lstRadie As System.Windows.Forms.ListBox
	Public WithEvents lstDiam As System.Windows.Forms.ListBox
	Public WithEvents lblRadie As System.Windows.Forms.Label
	Public WithEvents lblDiam As System.Windows.Forms.Label
	Public WithEvents lblFactor As System.Windows.Forms.Label
	Public WithEvents frTyre As System.Windows.Forms.GroupBox
	Public WithEvents lblMessage1 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents tbRadie As System.Windows.Forms.TextBox
	Public WithEvents tbDiam As System.Windows.Forms.TextBox
	Public WithEvents tbFactor As System.Windows.Forms.TextBox
	Public WithEvents lblNewRadie As System.Windows.Forms.Label
	Public WithEvents lblNewDiam As System.Windows.Forms.Label
	Public WithEvents lblNewFactor As System.Windows.Forms.Label
	Public WithEvents frNewData As System.Windows.Forms.GroupBox
	Public WithEvents lblMessage2 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents cmdAdd As System.Windows.Forms.Button
	Public WithEvents cmdDelete As System.Windows.Forms.Button
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents lblHeader As System.Windows.Forms.Label
	Public WithEvents lblInfo As System.Windows.Forms.Label
#End Region

End Class
