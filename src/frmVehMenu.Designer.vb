Partial Class frmVehMenu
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
		subResizeForm(Me, "frmVehMenu")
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
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdDriver As System.Windows.Forms.Button
	Public WithEvents cmdProduct As System.Windows.Forms.Button
	Public WithEvents cmdBrake As System.Windows.Forms.Button
	Public WithEvents fraMessage As System.Windows.Forms.GroupBox
	Public WithEvents lblHeader As System.Windows.Forms.Label
	Public WithEvents lblInfo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.fraMessage = New System.Windows.Forms.GroupBox()
		Me.cmdExit = New System.Windows.Forms.Button()
		Me.cmdDriver = New System.Windows.Forms.Button()
		Me.cmdProduct = New System.Windows.Forms.Button()
		Me.cmdBrake = New System.Windows.Forms.Button()
		Me.lblHeader = New System.Windows.Forms.Label()
		Me.lblInfo = New System.Windows.Forms.Label()
		Me.fraMessage.SuspendLayout()
		Me.SuspendLayout()
		Me.fraMessage.BackColor = System.Drawing.SystemColors.Control
		Me.fraMessage.Controls.AddRange(New System.Windows.Forms.Control(){Me.cmdExit, Me.cmdDriver, Me.cmdProduct, Me.cmdBrake})
		Me.fraMessage.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMessage.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraMessage.Location = New System.Drawing.Point(13, 112)
		Me.fraMessage.Name = "fraMessage"
		Me.fraMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMessage.Size = New System.Drawing.Size(605, 257)
		Me.fraMessage.TabIndex = 3
		Me.fraMessage.TabStop = False
		Me.fraMessage.Text = "fraMessage"
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(427, 194)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(164, 44)
		Me.cmdExit.TabIndex = 1
		Me.cmdExit.Text = "cmdExit"
		Me.cmdDriver.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDriver.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDriver.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDriver.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDriver.Location = New System.Drawing.Point(426, 79)
		Me.cmdDriver.Name = "cmdDriver"
		Me.cmdDriver.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDriver.Size = New System.Drawing.Size(164, 41)
		Me.cmdDriver.TabIndex = 6
		Me.cmdDriver.Text = "cmdDriver"
		Me.cmdProduct.BackColor = System.Drawing.SystemColors.Control
		Me.cmdProduct.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdProduct.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdProduct.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdProduct.Location = New System.Drawing.Point(426, 23)
		Me.cmdProduct.Name = "cmdProduct"
		Me.cmdProduct.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdProduct.Size = New System.Drawing.Size(164, 41)
		Me.cmdProduct.TabIndex = 5
		Me.cmdProduct.Text = "cmdProduct"
		Me.cmdBrake.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBrake.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBrake.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdBrake.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBrake.Location = New System.Drawing.Point(426, 135)
		Me.cmdBrake.Name = "cmdBrake"
		Me.cmdBrake.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBrake.Size = New System.Drawing.Size(164, 41)
		Me.cmdBrake.TabIndex = 4
		Me.cmdBrake.Text = "cmdBrake"
		Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblHeader.Location = New System.Drawing.Point(20, 13)
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeader.Size = New System.Drawing.Size(613, 59)
		Me.lblHeader.TabIndex = 2
		Me.lblHeader.Text = "lblHeader"
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(25, 416)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(605, 34)
		Me.lblInfo.TabIndex = 0
		Me.lblInfo.Text = "lblInfo"
		Me.AcceptButton = Me.cmdExit
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.ClientSize = New System.Drawing.Size(630, 425)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control(){Me.fraMessage, Me.lblHeader, Me.lblInfo})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(7, 26)
		Me.Name = "frmVehMenu"
		Me.fraMessage.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
