<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDelVehBrake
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
		Call UTIL.subResizeForm(Me, "frmDelVehBrake")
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
    Public WithEvents lblDiam As System.Windows.Forms.Label
    Public WithEvents lblLever As System.Windows.Forms.Label
    Public WithEvents lblBrakeCyl As System.Windows.Forms.Label
    Public WithEvents lblAxleTerm As System.Windows.Forms.Label
    Public WithEvents lblAxleType As System.Windows.Forms.Label
    Public WithEvents lblProduct As System.Windows.Forms.Label
    Public WithEvents lblType As System.Windows.Forms.Label
    Public WithEvents lblInfo As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.cmdYes = New System.Windows.Forms.Button
        Me.cmdNo = New System.Windows.Forms.Button
        Me.lblDiam = New System.Windows.Forms.Label
        Me.lblLever = New System.Windows.Forms.Label
        Me.lblBrakeCyl = New System.Windows.Forms.Label
        Me.lblAxleTerm = New System.Windows.Forms.Label
        Me.lblAxleType = New System.Windows.Forms.Label
        Me.lblProduct = New System.Windows.Forms.Label
        Me.lblType = New System.Windows.Forms.Label
        Me.lblInfo = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmdYes
        '
        Me.cmdYes.BackColor = System.Drawing.SystemColors.Control
        Me.cmdYes.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdYes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdYes.Location = New System.Drawing.Point(40, 296)
        Me.cmdYes.Name = "cmdYes"
        Me.cmdYes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdYes.Size = New System.Drawing.Size(137, 41)
        Me.cmdYes.TabIndex = 1
        Me.cmdYes.Text = "cmdYes"
        '
        'cmdNo
        '
        Me.cmdNo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNo.Location = New System.Drawing.Point(194, 296)
        Me.cmdNo.Name = "cmdNo"
        Me.cmdNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNo.Size = New System.Drawing.Size(139, 41)
        Me.cmdNo.TabIndex = 0
        Me.cmdNo.Text = "cmdNo"
        '
        'lblDiam
        '
        Me.lblDiam.BackColor = System.Drawing.SystemColors.Control
        Me.lblDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDiam.Location = New System.Drawing.Point(56, 256)
        Me.lblDiam.Name = "lblDiam"
        Me.lblDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDiam.Size = New System.Drawing.Size(257, 25)
        Me.lblDiam.TabIndex = 9
        Me.lblDiam.Text = "lblDiam"
        '
        'lblLever
        '
        Me.lblLever.BackColor = System.Drawing.SystemColors.Control
        Me.lblLever.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLever.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLever.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblLever.Location = New System.Drawing.Point(56, 224)
        Me.lblLever.Name = "lblLever"
        Me.lblLever.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLever.Size = New System.Drawing.Size(257, 25)
        Me.lblLever.TabIndex = 8
        Me.lblLever.Text = "lblLever"
        '
        'lblBrakeCyl
        '
        Me.lblBrakeCyl.BackColor = System.Drawing.SystemColors.Control
        Me.lblBrakeCyl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBrakeCyl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrakeCyl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblBrakeCyl.Location = New System.Drawing.Point(56, 192)
        Me.lblBrakeCyl.Name = "lblBrakeCyl"
        Me.lblBrakeCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBrakeCyl.Size = New System.Drawing.Size(257, 25)
        Me.lblBrakeCyl.TabIndex = 7
        Me.lblBrakeCyl.Text = "lblBrakeCyl"
        '
        'lblAxleTerm
        '
        Me.lblAxleTerm.BackColor = System.Drawing.SystemColors.Control
        Me.lblAxleTerm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAxleTerm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAxleTerm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblAxleTerm.Location = New System.Drawing.Point(56, 160)
        Me.lblAxleTerm.Name = "lblAxleTerm"
        Me.lblAxleTerm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAxleTerm.Size = New System.Drawing.Size(257, 25)
        Me.lblAxleTerm.TabIndex = 6
        Me.lblAxleTerm.Text = "lblAxleTerm"
        '
        'lblAxleType
        '
        Me.lblAxleType.BackColor = System.Drawing.SystemColors.Control
        Me.lblAxleType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAxleType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAxleType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblAxleType.Location = New System.Drawing.Point(56, 128)
        Me.lblAxleType.Name = "lblAxleType"
        Me.lblAxleType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAxleType.Size = New System.Drawing.Size(257, 25)
        Me.lblAxleType.TabIndex = 5
        Me.lblAxleType.Text = "lblAxleType"
        '
        'lblProduct
        '
        Me.lblProduct.BackColor = System.Drawing.SystemColors.Control
        Me.lblProduct.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProduct.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProduct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblProduct.Location = New System.Drawing.Point(56, 96)
        Me.lblProduct.Name = "lblProduct"
        Me.lblProduct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProduct.Size = New System.Drawing.Size(257, 25)
        Me.lblProduct.TabIndex = 4
        Me.lblProduct.Text = "lblProduct"
        '
        'lblType
        '
        Me.lblType.BackColor = System.Drawing.SystemColors.Control
        Me.lblType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblType.Location = New System.Drawing.Point(55, 64)
        Me.lblType.Name = "lblType"
        Me.lblType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblType.Size = New System.Drawing.Size(259, 25)
        Me.lblType.TabIndex = 3
        Me.lblType.Text = "lblType"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(16, 8)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(345, 43)
        Me.lblInfo.TabIndex = 2
        Me.lblInfo.Text = "lblInfo"
        '
        'frmDelVehBrake
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(375, 349)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {cmdYes, cmdNo, lblDiam, lblLever, lblBrakeCyl, lblAxleTerm, lblAxleType, lblProduct, lblType, lblInfo})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(160, 112)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDelVehBrake"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
