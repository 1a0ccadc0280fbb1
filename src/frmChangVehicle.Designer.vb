<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChangVehicle
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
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
		subResizeForm(Me, "frmChangeVehicle")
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
	Public WithEvents cmdAxle As System.Windows.Forms.Button
	Public WithEvents lstAxle As System.Windows.Forms.ListBox
	Public WithEvents fraAxle As System.Windows.Forms.GroupBox
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdWeight As System.Windows.Forms.Button
	Public WithEvents lblMessage2 As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lblMessage1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.fraAxle = New System.Windows.Forms.GroupBox()
		Me.cmdAxle = New System.Windows.Forms.Button()
		Me.lstAxle = New System.Windows.Forms.ListBox()
		Me.cmdExit = New System.Windows.Forms.Button()
		Me.cmdWeight = New System.Windows.Forms.Button()
		Me.lblMessage2 = New System.Windows.Forms.Label()
		Me.lblHeader = New System.Windows.Forms.Label()
		Me.lblInfo = New System.Windows.Forms.Label()
		Me.lblMessage1 = New System.Windows.Forms.Label()
		Me.fraAxle.SuspendLayout()
		Me.SuspendLayout()
		'
		'fraAxle
		'
		Me.fraAxle.BackColor = System.Drawing.SystemColors.Control
		Me.fraAxle.Controls.AddRange(New System.Windows.Forms.Control(){Me.cmdAxle, Me.lstAxle})
		Me.fraAxle.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraAxle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraAxle.Location = New System.Drawing.Point(8, 141)
		Me.fraAxle.Name = "fraAxle"
		Me.fraAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraAxle.Size = New System.Drawing.Size(409, 73)
		Me.fraAxle.TabIndex = 7
		Me.fraAxle.TabStop = False
		Me.fraAxle.Text = "fraAxle"
		'
		'cmdAxle
		'
		Me.cmdAxle.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAxle.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAxle.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAxle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAxle.Location = New System.Drawing.Point(272, 19)
		Me.cmdAxle.Name = "cmdAxle"
		Me.cmdAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAxle.Size = New System.Drawing.Size(129, 39)
		Me.cmdAxle.TabIndex = 1
		Me.cmdAxle.Text = "cmdAxle"
		'
		'lstAxle
		'
		Me.lstAxle.BackColor = System.Drawing.SystemColors.Window
		Me.lstAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstAxle.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstAxle.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstAxle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstAxle.ItemHeight = 14
		Me.lstAxle.Location = New System.Drawing.Point(80, 24)
		Me.lstAxle.Name = "lstAxle"
		Me.lstAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstAxle.Size = New System.Drawing.Size(59, 30)
		Me.lstAxle.TabIndex = 0
		'
		'cmdExit
		'
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(280, 280)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(129, 39)
		Me.cmdExit.TabIndex = 3
		Me.cmdExit.Text = "cmdExit"
		'
		'cmdWeight
		'
		Me.cmdWeight.BackColor = System.Drawing.SystemColors.Control
		Me.cmdWeight.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdWeight.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdWeight.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdWeight.Location = New System.Drawing.Point(280, 224)
		Me.cmdWeight.Name = "cmdWeight"
		Me.cmdWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdWeight.Size = New System.Drawing.Size(129, 39)
		Me.cmdWeight.TabIndex = 2
		Me.cmdWeight.Text = "cmdWeight"
		'
		'lblMessage2
		'
		Me.lblMessage2.BackColor = System.Drawing.SystemColors.Control
		Me.lblMessage2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMessage2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMessage2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblMessage2.Location = New System.Drawing.Point(8, 100)
		Me.lblMessage2.Name = "lblMessage2"
		Me.lblMessage2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMessage2.Size = New System.Drawing.Size(409, 34)
		Me.lblMessage2.TabIndex = 8
		Me.lblMessage2.Text = "lblMessage2"
		'
		'lblHeader
		'
		Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblHeader.Location = New System.Drawing.Point(8, 9)
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeader.Size = New System.Drawing.Size(409, 51)
		Me.lblHeader.TabIndex = 6
		Me.lblHeader.Text = "lblHeader"
		'
		'lblInfo
		'
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(12, 324)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(397, 40)
		Me.lblInfo.TabIndex = 5
		Me.lblInfo.Text = "lblInfo"
		'
		'lblMessage1
		'
		Me.lblMessage1.BackColor = System.Drawing.SystemColors.Control
		Me.lblMessage1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMessage1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMessage1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblMessage1.Location = New System.Drawing.Point(8, 64)
		Me.lblMessage1.Name = "lblMessage1"
		Me.lblMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMessage1.Size = New System.Drawing.Size(409, 34)
		Me.lblMessage1.TabIndex = 4
		Me.lblMessage1.Text = "lblMessage1"
		'
		'frmChangVehicle
		'
		Me.AcceptButton = Me.cmdAxle
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.ClientSize = New System.Drawing.Size(425, 369)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control(){Me.fraAxle, Me.cmdExit, Me.cmdWeight, Me.lblMessage2, Me.lblHeader, Me.lblInfo, Me.lblMessage1})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(166, 79)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmChangVehicle"
		Me.fraAxle.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
