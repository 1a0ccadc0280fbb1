<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDelFile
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
		UTIL.subResizeForm(Me, "frmDelFile")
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
	Public WithEvents lbDescrip As System.Windows.Forms.Label
	Public WithEvents lbRegNo As System.Windows.Forms.Label
	Public WithEvents lblInfo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdYes = New System.Windows.Forms.Button
		Me.cmdNo = New System.Windows.Forms.Button
		Me.lbDescrip = New System.Windows.Forms.Label
		Me.lbRegNo = New System.Windows.Forms.Label
		Me.lblInfo = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.cmdYes.BackColor = System.Drawing.SystemColors.Control
		Me.cmdYes.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdYes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdYes.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdYes.Location = New System.Drawing.Point(40, 180)
		Me.cmdYes.Name = "cmdYes"
		Me.cmdYes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdYes.Size = New System.Drawing.Size(137, 39)
		Me.cmdYes.TabIndex = 1
		Me.cmdYes.Text = "cmdYes"
		Me.cmdNo.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNo.Location = New System.Drawing.Point(200, 179)
		Me.cmdNo.Name = "cmdNo"
		Me.cmdNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNo.Size = New System.Drawing.Size(137, 39)
		Me.cmdNo.TabIndex = 0
		Me.cmdNo.Text = "cmdNo"
		Me.lbDescrip.BackColor = System.Drawing.SystemColors.Control
		Me.lbDescrip.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbDescrip.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbDescrip.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbDescrip.Location = New System.Drawing.Point(16, 128)
		Me.lbDescrip.Name = "lbDescrip"
		Me.lbDescrip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbDescrip.Size = New System.Drawing.Size(345, 33)
		Me.lbDescrip.TabIndex = 4
		Me.lbDescrip.Text = "lbDescrip"
		Me.lbRegNo.BackColor = System.Drawing.SystemColors.Control
		Me.lbRegNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbRegNo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbRegNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbRegNo.Location = New System.Drawing.Point(16, 88)
		Me.lbRegNo.Name = "lbRegNo"
		Me.lbRegNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbRegNo.Size = New System.Drawing.Size(345, 33)
		Me.lbRegNo.TabIndex = 3
		Me.lbRegNo.Text = "lbRegNo"
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(16, 8)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(345, 65)
		Me.lblInfo.TabIndex = 2
		Me.lblInfo.Text = "lblInfo"
		Me.AcceptButton = Me.cmdYes
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.ClientSize = New System.Drawing.Size(373, 261)
		Me.ControlBox = False 
		Me.Controls.AddRange(New System.Windows.Forms.Control(){Me.cmdYes, Me.cmdNo, Me.lbDescrip, Me.lbRegNo, Me.lblInfo})
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(416, 272)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmDelFile"
		Me.ShowInTaskbar = False
		Me.ResumeLayout(False)
	End Sub
#End Region 
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmDelFile
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmDelFile
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmDelFile
				m_InitializingDefInstance = false
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
End Class
