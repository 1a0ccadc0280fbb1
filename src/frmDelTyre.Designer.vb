Partial Class frmDelTyre
#Region "Windows Form Designer generated code "
	Inherits System.Windows.Forms.Form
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
		subResizeForm(Me, "frmDelTyre")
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
	Public WithEvents cmdNo As System.Windows.Forms.Button
	Public WithEvents cmdYes As System.Windows.Forms.Button
	Public WithEvents lbFactor As System.Windows.Forms.Label
	Public WithEvents lbRadie As System.Windows.Forms.Label
	Public WithEvents lbDiam As System.Windows.Forms.Label
	Public WithEvents lblInfo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmdNo = New System.Windows.Forms.Button
		Me.cmdYes = New System.Windows.Forms.Button
		Me.lbFactor = New System.Windows.Forms.Label
		Me.lbRadie = New System.Windows.Forms.Label
		Me.lbDiam = New System.Windows.Forms.Label
		Me.lblInfo = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.cmdNo.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNo.Location = New System.Drawing.Point(176, 184)
		Me.cmdNo.Name = "cmdNo"
		Me.cmdNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNo.Size = New System.Drawing.Size(129, 42)
		Me.cmdNo.TabIndex = 0
		Me.cmdNo.Text = "cmdNo"
		Me.cmdYes.BackColor = System.Drawing.SystemColors.Control
		Me.cmdYes.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdYes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdYes.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdYes.Location = New System.Drawing.Point(32, 184)
		Me.cmdYes.Name = "cmdYes"
		Me.cmdYes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdYes.Size = New System.Drawing.Size(129, 42)
		Me.cmdYes.TabIndex = 1
		Me.cmdYes.Text = "cmdYes"
		Me.lbFactor.BackColor = System.Drawing.SystemColors.Control
		Me.lbFactor.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbFactor.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbFactor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbFactor.Location = New System.Drawing.Point(48, 144)
		Me.lbFactor.Name = "lbFactor"
		Me.lbFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbFactor.Size = New System.Drawing.Size(241, 25)
		Me.lbFactor.TabIndex = 5
		Me.lbFactor.Text = "lbFactor"
		Me.lbRadie.BackColor = System.Drawing.SystemColors.Control
		Me.lbRadie.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbRadie.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbRadie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbRadie.Location = New System.Drawing.Point(48, 112)
		Me.lbRadie.Name = "lbRadie"
		Me.lbRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbRadie.Size = New System.Drawing.Size(241, 25)
		Me.lbRadie.TabIndex = 4
		Me.lbRadie.Text = "lbRadie"
		Me.lbDiam.BackColor = System.Drawing.SystemColors.Control
		Me.lbDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbDiam.Location = New System.Drawing.Point(48, 80)
		Me.lbDiam.Name = "lbDiam"
		Me.lbDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbDiam.Size = New System.Drawing.Size(241, 25)
		Me.lbDiam.TabIndex = 3
		Me.lbDiam.Text = "lbDiam"
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(16, 8)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(315, 59)
		Me.lblInfo.TabIndex = 2
		Me.lblInfo.Text = "lblInfo"
		Me.AcceptButton = Me.cmdYes
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.ClientSize = New System.Drawing.Size(338, 244)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control(){Me.cmdNo, Me.cmdYes, Me.lbFactor, Me.lbRadie, Me.lbDiam, Me.lblInfo})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(129, 122)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmDelTyre"
		Me.ShowInTaskbar = False
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
