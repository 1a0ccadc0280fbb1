Partial Class frmDelTrailer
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
		subResizeForm(Me, "frmDelTrailer")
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
	Public WithEvents cmdYes As System.Windows.Forms.Button
	Public WithEvents cmdNo As System.Windows.Forms.Button
	Public WithEvents lbLever As System.Windows.Forms.Label
	Public WithEvents lbBrakeCyl As System.Windows.Forms.Label
	Public WithEvents lbBrakeDiam As System.Windows.Forms.Label
	Public WithEvents lbAxle As System.Windows.Forms.Label
	Public WithEvents lblInfo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmdYes = New System.Windows.Forms.Button
		Me.cmdNo = New System.Windows.Forms.Button
		Me.lbLever = New System.Windows.Forms.Label
		Me.lbBrakeCyl = New System.Windows.Forms.Label
		Me.lbBrakeDiam = New System.Windows.Forms.Label
		Me.lbAxle = New System.Windows.Forms.Label
		Me.lblInfo = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.cmdYes.BackColor = System.Drawing.SystemColors.Control
		Me.cmdYes.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdYes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdYes.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdYes.Location = New System.Drawing.Point(56, 240)
		Me.cmdYes.Name = "cmdYes"
		Me.cmdYes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdYes.Size = New System.Drawing.Size(130, 41)
		Me.cmdYes.TabIndex = 1
		Me.cmdYes.Text = "cmdYes"
		Me.cmdNo.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNo.Location = New System.Drawing.Point(224, 240)
		Me.cmdNo.Name = "cmdNo"
		Me.cmdNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNo.Size = New System.Drawing.Size(133, 42)
		Me.cmdNo.TabIndex = 0
		Me.cmdNo.Text = "cmdNo"
		Me.lbLever.BackColor = System.Drawing.SystemColors.Control
		Me.lbLever.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbLever.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbLever.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbLever.Location = New System.Drawing.Point(80, 200)
		Me.lbLever.Name = "lbLever"
		Me.lbLever.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbLever.Size = New System.Drawing.Size(249, 25)
		Me.lbLever.TabIndex = 6
		Me.lbLever.Text = "lbLever"
		Me.lbBrakeCyl.BackColor = System.Drawing.SystemColors.Control
		Me.lbBrakeCyl.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbBrakeCyl.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbBrakeCyl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbBrakeCyl.Location = New System.Drawing.Point(80, 160)
		Me.lbBrakeCyl.Name = "lbBrakeCyl"
		Me.lbBrakeCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbBrakeCyl.Size = New System.Drawing.Size(249, 25)
		Me.lbBrakeCyl.TabIndex = 5
		Me.lbBrakeCyl.Text = "lbBrakeCyl"
		Me.lbBrakeDiam.BackColor = System.Drawing.SystemColors.Control
		Me.lbBrakeDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbBrakeDiam.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbBrakeDiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbBrakeDiam.Location = New System.Drawing.Point(80, 120)
		Me.lbBrakeDiam.Name = "lbBrakeDiam"
		Me.lbBrakeDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbBrakeDiam.Size = New System.Drawing.Size(249, 25)
		Me.lbBrakeDiam.TabIndex = 4
		Me.lbBrakeDiam.Text = "lbBrakeDiam"
		Me.lbAxle.BackColor = System.Drawing.SystemColors.Control
		Me.lbAxle.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbAxle.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbAxle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbAxle.Location = New System.Drawing.Point(80, 80)
		Me.lbAxle.Name = "lbAxle"
		Me.lbAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbAxle.Size = New System.Drawing.Size(249, 25)
		Me.lbAxle.TabIndex = 3
		Me.lbAxle.Text = "lbAxle"
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(24, 8)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(361, 57)
		Me.lblInfo.TabIndex = 2
		Me.lblInfo.Text = "lblInfo"
		Me.AcceptButton = Me.cmdNo
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.ClientSize = New System.Drawing.Size(407, 303)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control(){Me.cmdYes, Me.cmdNo, Me.lbLever, Me.lbBrakeCyl, Me.lbBrakeDiam, Me.lbAxle, Me.lblInfo})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(87, 114)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmDelTrailer"
		Me.ShowInTaskbar = False
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
