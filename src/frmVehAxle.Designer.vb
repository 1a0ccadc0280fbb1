Partial Class frmVehAxle
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		UTIL.subResizeForm(Me,"frmVehAxle")
	End Sub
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
	Public WithEvents frAxle As System.Windows.Forms.GroupBox
	Public WithEvents lblMessage1 As System.Windows.Forms.Label
	Public WithEvents frDelete As System.Windows.Forms.GroupBox
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdAdd As System.Windows.Forms.Button
	Public WithEvents cmdDelete As System.Windows.Forms.Button
	Public WithEvents tbNewAxle As System.Windows.Forms.TextBox
	Public WithEvents tbNewAxleNo As System.Windows.Forms.TextBox
	Public WithEvents lblNewAxle As System.Windows.Forms.Label
	Public WithEvents lblMessage2 As System.Windows.Forms.Label
	Public WithEvents lblNewAxleTot As System.Windows.Forms.Label
	Public WithEvents frNew As System.Windows.Forms.GroupBox
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.frDelete = New System.Windows.Forms.GroupBox()
		Me.frAxle = New System.Windows.Forms.GroupBox()
		Me.lstAxleNo = New System.Windows.Forms.ListBox()
		Me.lblMessage1 = New System.Windows.Forms.Label()
		Me.cmdExit = New System.Windows.Forms.Button()
		Me.cmdAdd = New System.Windows.Forms.Button()
		Me.cmdDelete = New System.Windows.Forms.Button()
		Me.frNew = New System.Windows.Forms.GroupBox()
		Me.tbNewAxle = New System.Windows.Forms.TextBox()
		Me.tbNewAxleNo = New System.Windows.Forms.TextBox()
		Me.lblNewAxle = New System.Windows.Forms.Label()
		Me.lblMessage2 = New System.Windows.Forms.Label()
		Me.lblNewAxleTot = New System.Windows.Forms.Label()
		Me.lblInfo = New System.Windows.Forms.Label()
		Me.lblHeader = New System.Windows.Forms.Label()
		Me.frDelete.SuspendLayout()
		Me.frAxle.SuspendLayout()
		Me.frNew.SuspendLayout()
		Me.SuspendLayout()
		'
		'frDelete
		'
		Me.frDelete.BackColor = System.Drawing.SystemColors.Control
		Me.frDelete.Controls.AddRange(New System.Windows.Forms.Control(){Me.frAxle, Me.lblMessage1})
		Me.frDelete.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frDelete.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frDelete.Location = New System.Drawing.Point(20, 71)
		Me.frDelete.Name = "frDelete"
		Me.frDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frDelete.Size = New System.Drawing.Size(429, 165)
		Me.frDelete.TabIndex = 12
		Me.frDelete.TabStop = False
		Me.frDelete.Text = "frDelete"
		'
		'frAxle
		'
		Me.frAxle.BackColor = System.Drawing.SystemColors.Control
		Me.frAxle.Controls.AddRange(New System.Windows.Forms.Control(){Me.lstAxleNo})
		Me.frAxle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frAxle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frAxle.Location = New System.Drawing.Point(8, 76)
		Me.frAxle.Name = "frAxle"
		Me.frAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frAxle.Size = New System.Drawing.Size(409, 76)
		Me.frAxle.TabIndex = 13
		Me.frAxle.TabStop = False
		Me.frAxle.Text = "frAxle"
		'
		'lstAxleNo
		'
		Me.lstAxleNo.BackColor = System.Drawing.SystemColors.Window
		Me.lstAxleNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstAxleNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstAxleNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstAxleNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstAxleNo.ItemHeight = 14
		Me.lstAxleNo.Location = New System.Drawing.Point(280, 16)
		Me.lstAxleNo.Name = "lstAxleNo"
		Me.lstAxleNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstAxleNo.Size = New System.Drawing.Size(114, 44)
		Me.lstAxleNo.TabIndex = 0
		'
		'lblMessage1
		'
		Me.lblMessage1.BackColor = System.Drawing.SystemColors.Control
		Me.lblMessage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblMessage1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMessage1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMessage1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblMessage1.Location = New System.Drawing.Point(8, 24)
		Me.lblMessage1.Name = "lblMessage1"
		Me.lblMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMessage1.Size = New System.Drawing.Size(409, 45)
		Me.lblMessage1.TabIndex = 10
		Me.lblMessage1.Text = "lblMessage1"
		'
		'cmdExit
		'
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(472, 352)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(138, 44)
		Me.cmdExit.TabIndex = 5
		Me.cmdExit.Text = "cmdExit"
		'
		'cmdAdd
		'
		Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAdd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAdd.Location = New System.Drawing.Point(471, 258)
		Me.cmdAdd.Name = "cmdAdd"
		Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAdd.Size = New System.Drawing.Size(137, 41)
		Me.cmdAdd.TabIndex = 3
		Me.cmdAdd.Text = "cmdAdd"
		'
		'cmdDelete
		'
		Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDelete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDelete.Location = New System.Drawing.Point(472, 304)
		Me.cmdDelete.Name = "cmdDelete"
		Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDelete.Size = New System.Drawing.Size(137, 43)
		Me.cmdDelete.TabIndex = 4
		Me.cmdDelete.Text = "cmdDelete"
		'
		'frNew
		'
		Me.frNew.BackColor = System.Drawing.SystemColors.Control
		Me.frNew.Controls.AddRange(New System.Windows.Forms.Control(){Me.tbNewAxle, Me.tbNewAxleNo, Me.lblNewAxle, Me.lblMessage2, Me.lblNewAxleTot})
		Me.frNew.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frNew.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frNew.Location = New System.Drawing.Point(19, 251)
		Me.frNew.Name = "frNew"
		Me.frNew.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frNew.Size = New System.Drawing.Size(430, 137)
		Me.frNew.TabIndex = 6
		Me.frNew.TabStop = False
		Me.frNew.Text = "frNew"
		'
		'tbNewAxle
		'
		Me.tbNewAxle.AcceptsReturn = True
		Me.tbNewAxle.AutoSize = False
		Me.tbNewAxle.BackColor = System.Drawing.SystemColors.Window
		Me.tbNewAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tbNewAxle.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbNewAxle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbNewAxle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbNewAxle.Location = New System.Drawing.Point(232, 72)
		Me.tbNewAxle.MaxLength = 0
		Me.tbNewAxle.Name = "tbNewAxle"
		Me.tbNewAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbNewAxle.Size = New System.Drawing.Size(185, 21)
		Me.tbNewAxle.TabIndex = 1
		Me.tbNewAxle.Text = ""
		'
		'tbNewAxleNo
		'
		Me.tbNewAxleNo.AcceptsReturn = True
		Me.tbNewAxleNo.AutoSize = False
		Me.tbNewAxleNo.BackColor = System.Drawing.SystemColors.Window
		Me.tbNewAxleNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tbNewAxleNo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbNewAxleNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbNewAxleNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbNewAxleNo.Location = New System.Drawing.Point(232, 104)
		Me.tbNewAxleNo.MaxLength = 0
		Me.tbNewAxleNo.Name = "tbNewAxleNo"
		Me.tbNewAxleNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbNewAxleNo.Size = New System.Drawing.Size(185, 21)
		Me.tbNewAxleNo.TabIndex = 2
		Me.tbNewAxleNo.Text = ""
		'
		'lblNewAxle
		'
		Me.lblNewAxle.BackColor = System.Drawing.SystemColors.Window
		Me.lblNewAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNewAxle.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNewAxle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNewAxle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNewAxle.Location = New System.Drawing.Point(8, 72)
		Me.lblNewAxle.Name = "lblNewAxle"
		Me.lblNewAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNewAxle.Size = New System.Drawing.Size(221, 21)
		Me.lblNewAxle.TabIndex = 9
		Me.lblNewAxle.Text = "lblNewAxle"
		'
		'lblMessage2
		'
		Me.lblMessage2.BackColor = System.Drawing.SystemColors.Control
		Me.lblMessage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblMessage2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMessage2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMessage2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblMessage2.Location = New System.Drawing.Point(8, 24)
		Me.lblMessage2.Name = "lblMessage2"
		Me.lblMessage2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMessage2.Size = New System.Drawing.Size(409, 36)
		Me.lblMessage2.TabIndex = 8
		Me.lblMessage2.Text = "lblMessage2"
		'
		'lblNewAxleTot
		'
		Me.lblNewAxleTot.BackColor = System.Drawing.SystemColors.Window
		Me.lblNewAxleTot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNewAxleTot.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNewAxleTot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNewAxleTot.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNewAxleTot.Location = New System.Drawing.Point(8, 104)
		Me.lblNewAxleTot.Name = "lblNewAxleTot"
		Me.lblNewAxleTot.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNewAxleTot.Size = New System.Drawing.Size(221, 21)
		Me.lblNewAxleTot.TabIndex = 7
		Me.lblNewAxleTot.Text = "lblNewAxleTot"
		'
		'lblInfo
		'
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(20, 416)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(583, 32)
		Me.lblInfo.TabIndex = 11
		'
		'lblHeader
		'
		Me.lblHeader.BackColor = System.Drawing.Color.Transparent
		Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblHeader.Location = New System.Drawing.Point(18, 11)
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeader.Size = New System.Drawing.Size(586, 45)
		Me.lblHeader.TabIndex = 14
		Me.lblHeader.Text = "lblHeader"
		'
		'frmVehAxle
		'
		Me.AcceptButton = Me.cmdExit
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.CancelButton = Me.cmdExit
		Me.ClientSize = New System.Drawing.Size(623, 425)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control(){Me.frDelete, Me.cmdExit, Me.cmdAdd, Me.cmdDelete, Me.frNew, Me.lblInfo, Me.lblHeader})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(7, 26)
		Me.Name = "frmVehAxle"
		Me.frDelete.ResumeLayout(False)
		Me.frAxle.ResumeLayout(False)
		Me.frNew.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
