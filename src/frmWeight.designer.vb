Partial Class frmWeight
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
		Call subResizeForm(Me, "frmWeight")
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
	Public WithEvents tbWeight As System.Windows.Forms.TextBox
	Public WithEvents lblton As System.Windows.Forms.Label
	Public WithEvents fraMessage1 As System.Windows.Forms.GroupBox
	Public WithEvents cmdContinue As System.Windows.Forms.Button
	Public WithEvents lblWeight As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.fraMessage1 = New System.Windows.Forms.GroupBox()
		Me.tbWeight = New System.Windows.Forms.TextBox()
		Me.lblton = New System.Windows.Forms.Label()
		Me.cmdContinue = New System.Windows.Forms.Button()
		Me.lblWeight = New System.Windows.Forms.Label()
		Me.fraMessage1.SuspendLayout()
		Me.SuspendLayout()
		'
		'fraMessage1
		'
		Me.fraMessage1.BackColor = System.Drawing.SystemColors.Control
		Me.fraMessage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.tbWeight, Me.lblton})
		Me.fraMessage1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMessage1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraMessage1.Location = New System.Drawing.Point(16, 40)
		Me.fraMessage1.Name = "fraMessage1"
		Me.fraMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMessage1.Size = New System.Drawing.Size(281, 57)
		Me.fraMessage1.TabIndex = 2
		Me.fraMessage1.TabStop = False
		Me.fraMessage1.Text = "fraMessage1"
		'
		'tbWeight
		'
		Me.tbWeight.AcceptsReturn = True
		Me.tbWeight.AutoSize = False
		Me.tbWeight.BackColor = System.Drawing.SystemColors.Window
		Me.tbWeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tbWeight.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbWeight.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbWeight.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbWeight.Location = New System.Drawing.Point(152, 20)
		Me.tbWeight.MaxLength = 4
		Me.tbWeight.Name = "tbWeight"
		Me.tbWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbWeight.Size = New System.Drawing.Size(49, 24)
		Me.tbWeight.TabIndex = 0
		Me.tbWeight.Text = ""
		'
		'lblton
		'
		Me.lblton.BackColor = System.Drawing.SystemColors.Window
		Me.lblton.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblton.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblton.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblton.Location = New System.Drawing.Point(208, 20)
		Me.lblton.Name = "lblton"
		Me.lblton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblton.Size = New System.Drawing.Size(65, 24)
		Me.lblton.TabIndex = 3
		Me.lblton.Text = "lblton"
		'
		'cmdContinue
		'
		Me.cmdContinue.BackColor = System.Drawing.SystemColors.Control
		Me.cmdContinue.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdContinue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdContinue.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdContinue.Location = New System.Drawing.Point(160, 112)
		Me.cmdContinue.Name = "cmdContinue"
		Me.cmdContinue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdContinue.Size = New System.Drawing.Size(139, 41)
		Me.cmdContinue.TabIndex = 1
		Me.cmdContinue.Text = "cmdContinue"
		'
		'lblWeight
		'
		Me.lblWeight.BackColor = System.Drawing.SystemColors.Control
		Me.lblWeight.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblWeight.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeight.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblWeight.Location = New System.Drawing.Point(16, 8)
		Me.lblWeight.Name = "lblWeight"
		Me.lblWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblWeight.Size = New System.Drawing.Size(281, 25)
		Me.lblWeight.TabIndex = 4
		Me.lblWeight.Text = "lblWeight"
		'
		'frmWeight
		'
		Me.AcceptButton = Me.cmdContinue
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.ClientSize = New System.Drawing.Size(316, 168)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.fraMessage1, Me.cmdContinue, Me.lblWeight})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(113, 131)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmWeight"
		Me.ShowInTaskbar = False
		Me.fraMessage1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
