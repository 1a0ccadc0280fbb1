Partial Class frmBrakeTra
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
		UTIL.subResizeForm(Me, "frmBrakeTra")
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
	Public WithEvents cmdContinue As System.Windows.Forms.Button
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents lblNo As System.Windows.Forms.Label
	Public WithEvents frAxelNo As System.Windows.Forms.GroupBox
	Public WithEvents lstRadie As System.Windows.Forms.ListBox
	Public WithEvents lstDiam As System.Windows.Forms.ListBox
	Public WithEvents lblRadie As System.Windows.Forms.Label
	Public WithEvents lblDiam As System.Windows.Forms.Label
	Public WithEvents frTyre As System.Windows.Forms.GroupBox
	Public WithEvents lstLever As System.Windows.Forms.ListBox
	Public WithEvents lstCyl As System.Windows.Forms.ListBox
	Public WithEvents lstAxle As System.Windows.Forms.ListBox
	Public WithEvents lstType As System.Windows.Forms.ListBox
	Public WithEvents lblBrakeCyl As System.Windows.Forms.Label
	Public WithEvents lblProduct As System.Windows.Forms.Label
	Public WithEvents lblBrakeDiam As System.Windows.Forms.Label
	Public WithEvents lbllever As System.Windows.Forms.Label
	Public WithEvents frBrake As System.Windows.Forms.GroupBox
	Public WithEvents fraMessage1 As System.Windows.Forms.GroupBox
	Public WithEvents lblHeader As System.Windows.Forms.Label
	Public WithEvents lblInfo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdContinue = New System.Windows.Forms.Button
		Me.Timer1 = New System.Windows.Forms.Timer(components)
		Me.cmdExit = New System.Windows.Forms.Button
		Me.fraMessage1 = New System.Windows.Forms.GroupBox
		Me.frAxelNo = New System.Windows.Forms.GroupBox
		Me.lblNo = New System.Windows.Forms.Label
		Me.frTyre = New System.Windows.Forms.GroupBox
		Me.lstRadie = New System.Windows.Forms.ListBox
		Me.lblRadie = New System.Windows.Forms.Label
		Me.lblDiam = New System.Windows.Forms.Label
		Me.lstDiam = New System.Windows.Forms.ListBox
		Me.frBrake = New System.Windows.Forms.GroupBox
		Me.lstLever = New System.Windows.Forms.ListBox
		Me.lblBrakeCyl = New System.Windows.Forms.Label
		Me.lblProduct = New System.Windows.Forms.Label
		Me.lblBrakeDiam = New System.Windows.Forms.Label
		Me.lbllever = New System.Windows.Forms.Label
		Me.lstCyl = New System.Windows.Forms.ListBox
		Me.lstAxle = New System.Windows.Forms.ListBox
		Me.lstType = New System.Windows.Forms.ListBox
		Me.lblHeader = New System.Windows.Forms.Label
		Me.lblInfo = New System.Windows.Forms.Label
		Me.fraMessage1.SuspendLayout()
		Me.frAxelNo.SuspendLayout()
		Me.frTyre.SuspendLayout()
		Me.frBrake.SuspendLayout()
		Me.SuspendLayout()
		Me.cmdContinue.BackColor = System.Drawing.SystemColors.Control
		Me.cmdContinue.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdContinue.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdContinue.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdContinue.Location = New System.Drawing.Point(480, 330)
		Me.cmdContinue.Name = "cmdContinue"
		Me.cmdContinue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdContinue.Size = New System.Drawing.Size(137, 41)
		Me.cmdContinue.TabIndex = 2
		Me.cmdContinue.Text = "cmdContinue"
		Me.Timer1.Interval = 1
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(480, 376)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(138, 41)
		Me.cmdExit.TabIndex = 3
		Me.cmdExit.Text = "cmdExit"
		Me.fraMessage1.BackColor = System.Drawing.SystemColors.Control
		Me.fraMessage1.Controls.Add(frAxelNo)
		Me.fraMessage1.Controls.Add(frTyre)
		Me.fraMessage1.Controls.Add(frBrake)
		Me.fraMessage1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMessage1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraMessage1.Location = New System.Drawing.Point(8, 64)
		Me.fraMessage1.Name = "fraMessage1"
		Me.fraMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMessage1.Size = New System.Drawing.Size(457, 353)
		Me.fraMessage1.TabIndex = 9
		Me.fraMessage1.TabStop = False
		Me.fraMessage1.Text = "fraMessage1"
		Me.frAxelNo.BackColor = System.Drawing.SystemColors.Control
		Me.frAxelNo.Controls.Add(lblNo)
		Me.frAxelNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frAxelNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frAxelNo.Location = New System.Drawing.Point(348, 14)
		Me.frAxelNo.Name = "frAxelNo"
		Me.frAxelNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frAxelNo.Size = New System.Drawing.Size(100, 57)
		Me.frAxelNo.TabIndex = 4
		Me.frAxelNo.TabStop = False
		Me.frAxelNo.Text = "frAxelNo"
		Me.lblNo.BackColor = System.Drawing.SystemColors.Window
		Me.lblNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNo.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNo.Location = New System.Drawing.Point(34, 20)
		Me.lblNo.Name = "lblNo"
		Me.lblNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNo.Size = New System.Drawing.Size(34, 27)
		Me.lblNo.TabIndex = 5
		Me.lblNo.Text = "lblNo"
		Me.lblNo.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.frTyre.BackColor = System.Drawing.SystemColors.Control
		Me.frTyre.Controls.Add(lstRadie)
		Me.frTyre.Controls.Add(lblRadie)
		Me.frTyre.Controls.Add(lblDiam)
		Me.frTyre.Controls.Add(lstDiam)
		Me.frTyre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frTyre.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frTyre.Location = New System.Drawing.Point(8, 200)
		Me.frTyre.Name = "frTyre"
		Me.frTyre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frTyre.Size = New System.Drawing.Size(313, 129)
		Me.frTyre.TabIndex = 6
		Me.frTyre.TabStop = False
		Me.frTyre.Text = "frTyre"
		Me.lstRadie.BackColor = System.Drawing.SystemColors.Window
		Me.lstRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstRadie.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstRadie.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstRadie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstRadie.ItemHeight = 14
		Me.lstRadie.Location = New System.Drawing.Point(168, 48)
		Me.lstRadie.Name = "lstRadie"
		Me.lstRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstRadie.Size = New System.Drawing.Size(137, 72)
		Me.lstRadie.TabIndex = 1
		Me.lblRadie.BackColor = System.Drawing.SystemColors.Window
		Me.lblRadie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblRadie.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRadie.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRadie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblRadie.Location = New System.Drawing.Point(168, 24)
		Me.lblRadie.Name = "lblRadie"
		Me.lblRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRadie.Size = New System.Drawing.Size(137, 25)
		Me.lblRadie.TabIndex = 11
		Me.lblRadie.Text = "lblRadie"
		Me.lblDiam.BackColor = System.Drawing.SystemColors.Window
		Me.lblDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblDiam.Location = New System.Drawing.Point(8, 24)
		Me.lblDiam.Name = "lblDiam"
		Me.lblDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDiam.Size = New System.Drawing.Size(161, 25)
		Me.lblDiam.TabIndex = 12
		Me.lblDiam.Text = "lblDiam"
		Me.lstDiam.BackColor = System.Drawing.SystemColors.Window
		Me.lstDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstDiam.ItemHeight = 14
		Me.lstDiam.Location = New System.Drawing.Point(8, 48)
		Me.lstDiam.Name = "lstDiam"
		Me.lstDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstDiam.Size = New System.Drawing.Size(214, 72)
		Me.lstDiam.TabIndex = 8
		Me.frBrake.BackColor = System.Drawing.SystemColors.Control
		Me.frBrake.Controls.Add(lstLever)
		Me.frBrake.Controls.Add(lblBrakeCyl)
		Me.frBrake.Controls.Add(lblProduct)
		Me.frBrake.Controls.Add(lblBrakeDiam)
		Me.frBrake.Controls.Add(lbllever)
		Me.frBrake.Controls.Add(lstCyl)
		Me.frBrake.Controls.Add(lstAxle)
		Me.frBrake.Controls.Add(lstType)
		Me.frBrake.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frBrake.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frBrake.Location = New System.Drawing.Point(8, 72)
		Me.frBrake.Name = "frBrake"
		Me.frBrake.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frBrake.Size = New System.Drawing.Size(441, 126)
		Me.frBrake.TabIndex = 14
		Me.frBrake.TabStop = False
		Me.frBrake.Text = "frBrake"
		Me.lstLever.BackColor = System.Drawing.SystemColors.Window
		Me.lstLever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstLever.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstLever.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstLever.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstLever.ItemHeight = 14
		Me.lstLever.Location = New System.Drawing.Point(351, 45)
		Me.lstLever.Name = "lstLever"
		Me.lstLever.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstLever.Size = New System.Drawing.Size(79, 72)
		Me.lstLever.TabIndex = 0
		Me.lblBrakeCyl.BackColor = System.Drawing.SystemColors.Window
		Me.lblBrakeCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblBrakeCyl.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBrakeCyl.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBrakeCyl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblBrakeCyl.Location = New System.Drawing.Point(269, 21)
		Me.lblBrakeCyl.Name = "lblBrakeCyl"
		Me.lblBrakeCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBrakeCyl.Size = New System.Drawing.Size(83, 25)
		Me.lblBrakeCyl.TabIndex = 21
		Me.lblBrakeCyl.Text = "lblBrakeCyl"
		Me.lblProduct.BackColor = System.Drawing.SystemColors.Window
		Me.lblProduct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblProduct.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProduct.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProduct.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblProduct.Location = New System.Drawing.Point(10, 21)
		Me.lblProduct.Name = "lblProduct"
		Me.lblProduct.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProduct.Size = New System.Drawing.Size(177, 25)
		Me.lblProduct.TabIndex = 23
		Me.lblProduct.Text = "lblProduct"
		Me.lblBrakeDiam.BackColor = System.Drawing.SystemColors.Window
		Me.lblBrakeDiam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblBrakeDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBrakeDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBrakeDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblBrakeDiam.Location = New System.Drawing.Point(186, 21)
		Me.lblBrakeDiam.Name = "lblBrakeDiam"
		Me.lblBrakeDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBrakeDiam.Size = New System.Drawing.Size(85, 25)
		Me.lblBrakeDiam.TabIndex = 22
		Me.lblBrakeDiam.Text = "lblBrakeDiam"
		Me.lbllever.BackColor = System.Drawing.SystemColors.Window
		Me.lbllever.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbllever.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbllever.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbllever.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbllever.Location = New System.Drawing.Point(351, 21)
		Me.lbllever.Name = "lbllever"
		Me.lbllever.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbllever.Size = New System.Drawing.Size(79, 25)
		Me.lbllever.TabIndex = 20
		Me.lbllever.Text = "lbllever"
		Me.lstCyl.BackColor = System.Drawing.SystemColors.Window
		Me.lstCyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstCyl.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstCyl.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstCyl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstCyl.ItemHeight = 14
		Me.lstCyl.Location = New System.Drawing.Point(269, 45)
		Me.lstCyl.Name = "lstCyl"
		Me.lstCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstCyl.Size = New System.Drawing.Size(121, 72)
		Me.lstCyl.TabIndex = 17
		Me.lstAxle.BackColor = System.Drawing.SystemColors.Window
		Me.lstAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstAxle.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstAxle.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstAxle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstAxle.ItemHeight = 14
		Me.lstAxle.Location = New System.Drawing.Point(186, 45)
		Me.lstAxle.Name = "lstAxle"
		Me.lstAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstAxle.Size = New System.Drawing.Size(127, 72)
		Me.lstAxle.TabIndex = 18
		Me.lstType.BackColor = System.Drawing.SystemColors.Window
		Me.lstType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstType.ItemHeight = 14
		Me.lstType.Location = New System.Drawing.Point(10, 45)
		Me.lstType.Name = "lstType"
		Me.lstType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstType.Size = New System.Drawing.Size(217, 72)
		Me.lstType.TabIndex = 19
		Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblHeader.Location = New System.Drawing.Point(14, 10)
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeader.Size = New System.Drawing.Size(609, 49)
		Me.lblHeader.TabIndex = 10
		Me.lblHeader.Text = "f"
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(14, 432)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(611, 24)
		Me.lblInfo.TabIndex = 13
		Me.lblInfo.Text = "lblInfo"
		Me.AcceptButton = Me.cmdContinue
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.ClientSize = New System.Drawing.Size(632, 472)
		Me.ControlBox = False
		Me.Controls.Add(cmdContinue)
		Me.Controls.Add(cmdExit)
		Me.Controls.Add(fraMessage1)
		Me.Controls.Add(lblHeader)
		Me.Controls.Add(lblInfo)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(7, 26)
		Me.Name = "frmBrakeTra"
		Me.fraMessage1.ResumeLayout(False)
		Me.frAxelNo.ResumeLayout(False)
		Me.frTyre.ResumeLayout(False)
		Me.frBrake.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
