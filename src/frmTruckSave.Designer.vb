Partial Class frmTruckSave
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
		UTIL.subResizeForm(Me, "frmTruckSave")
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
    Public WithEvents tbRegNoTra As System.Windows.Forms.TextBox
    Public WithEvents tbDescripTra As System.Windows.Forms.TextBox
    Public WithEvents lblMessage2 As System.Windows.Forms.Label
    Public WithEvents lblRegNoTra As System.Windows.Forms.Label
    Public WithEvents lblDescripTra As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents tbDescrip As System.Windows.Forms.TextBox
    Public WithEvents tbRegNo As System.Windows.Forms.TextBox
    Public WithEvents lblDescrip As System.Windows.Forms.Label
    Public WithEvents lblRegNo As System.Windows.Forms.Label
    Public WithEvents lblMessage1 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents lblInfo As System.Windows.Forms.Label
    Public WithEvents lblHeader As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.tbRegNoTra = New System.Windows.Forms.TextBox()
        Me.tbDescripTra = New System.Windows.Forms.TextBox()
        Me.lblMessage2 = New System.Windows.Forms.Label()
        Me.lblRegNoTra = New System.Windows.Forms.Label()
        Me.lblDescripTra = New System.Windows.Forms.Label()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.tbDescrip = New System.Windows.Forms.TextBox()
        Me.tbRegNo = New System.Windows.Forms.TextBox()
        Me.lblDescrip = New System.Windows.Forms.Label()
        Me.lblRegNo = New System.Windows.Forms.Label()
        Me.lblMessage1 = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()

        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.AddRange(New System.Windows.Forms.Control() {Me.tbRegNoTra, Me.tbDescripTra, Me.lblMessage2, Me.lblRegNoTra, Me.lblDescripTra})
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame2.Location = New System.Drawing.Point(19, 233)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(458, 169)
        Me.Frame2.TabIndex = 12
        Me.Frame2.TabStop = False
        '
        'tbRegNoTra
        '
        Me.tbRegNoTra.AcceptsReturn = True
        Me.tbRegNoTra.AutoSize = False
        Me.tbRegNoTra.BackColor = System.Drawing.SystemColors.Window
        Me.tbRegNoTra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbRegNoTra.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRegNoTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRegNoTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRegNoTra.Location = New System.Drawing.Point(152, 88)
        Me.tbRegNoTra.MaxLength = 0
        Me.tbRegNoTra.Name = "tbRegNoTra"
        Me.tbRegNoTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRegNoTra.Size = New System.Drawing.Size(297, 33)
        Me.tbRegNoTra.TabIndex = 2
        Me.tbRegNoTra.Text = ""
        '
        'tbDescripTra
        '
        Me.tbDescripTra.AcceptsReturn = True
        Me.tbDescripTra.AutoSize = False
        Me.tbDescripTra.BackColor = System.Drawing.SystemColors.Window
        Me.tbDescripTra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDescripTra.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDescripTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDescripTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDescripTra.Location = New System.Drawing.Point(152, 128)
        Me.tbDescripTra.MaxLength = 0
        Me.tbDescripTra.Name = "tbDescripTra"
        Me.tbDescripTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDescripTra.Size = New System.Drawing.Size(297, 33)
        Me.tbDescripTra.TabIndex = 3
        Me.tbDescripTra.Text = ""
        '
        'lblMessage2
        '
        Me.lblMessage2.BackColor = System.Drawing.SystemColors.Window
        Me.lblMessage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMessage2.Location = New System.Drawing.Point(8, 16)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage2.Size = New System.Drawing.Size(441, 62)
        Me.lblMessage2.TabIndex = 15
        Me.lblMessage2.Text = "lblMessage2"
        '
        'lblRegNoTra
        '
        Me.lblRegNoTra.BackColor = System.Drawing.SystemColors.Window
        Me.lblRegNoTra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRegNoTra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRegNoTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegNoTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRegNoTra.Location = New System.Drawing.Point(8, 88)
        Me.lblRegNoTra.Name = "lblRegNoTra"
        Me.lblRegNoTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRegNoTra.Size = New System.Drawing.Size(141, 33)
        Me.lblRegNoTra.TabIndex = 14
        Me.lblRegNoTra.Text = "lblRegNoTra"
        '
        'lblDescripTra
        '
        Me.lblDescripTra.BackColor = System.Drawing.SystemColors.Window
        Me.lblDescripTra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDescripTra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDescripTra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescripTra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDescripTra.Location = New System.Drawing.Point(8, 128)
        Me.lblDescripTra.Name = "lblDescripTra"
        Me.lblDescripTra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDescripTra.Size = New System.Drawing.Size(141, 33)
        Me.lblDescripTra.TabIndex = 13
        Me.lblDescripTra.Text = "lblDescripTra"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(488, 360)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(137, 41)
        Me.cmdExit.TabIndex = 6
        Me.cmdExit.Text = "cmdExit"
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.Location = New System.Drawing.Point(488, 312)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(137, 41)
        Me.cmdSave.TabIndex = 4
        Me.cmdSave.Text = "cmdSave"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.AddRange(New System.Windows.Forms.Control() {Me.tbDescrip, Me.tbRegNo, Me.lblDescrip, Me.lblRegNo, Me.lblMessage1})
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame1.Location = New System.Drawing.Point(19, 58)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(458, 169)
        Me.Frame1.TabIndex = 7
        Me.Frame1.TabStop = False
        '
        'tbDescrip
        '
        Me.tbDescrip.AcceptsReturn = True
        Me.tbDescrip.AutoSize = False
        Me.tbDescrip.BackColor = System.Drawing.SystemColors.Window
        Me.tbDescrip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDescrip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDescrip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDescrip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDescrip.Location = New System.Drawing.Point(152, 127)
        Me.tbDescrip.MaxLength = 0
        Me.tbDescrip.Name = "tbDescrip"
        Me.tbDescrip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDescrip.Size = New System.Drawing.Size(297, 33)
        Me.tbDescrip.TabIndex = 1
        Me.tbDescrip.Text = ""
        '
        'tbRegNo
        '
        Me.tbRegNo.AcceptsReturn = True
        Me.tbRegNo.AutoSize = False
        Me.tbRegNo.BackColor = System.Drawing.SystemColors.Window
        Me.tbRegNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbRegNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRegNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRegNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRegNo.Location = New System.Drawing.Point(152, 88)
        Me.tbRegNo.MaxLength = 0
        Me.tbRegNo.Name = "tbRegNo"
        Me.tbRegNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRegNo.Size = New System.Drawing.Size(297, 33)
        Me.tbRegNo.TabIndex = 0
        Me.tbRegNo.Text = ""
        '
        'lblDescrip
        '
        Me.lblDescrip.BackColor = System.Drawing.SystemColors.Window
        Me.lblDescrip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDescrip.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDescrip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDescrip.Location = New System.Drawing.Point(8, 128)
        Me.lblDescrip.Name = "lblDescrip"
        Me.lblDescrip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDescrip.Size = New System.Drawing.Size(141, 33)
        Me.lblDescrip.TabIndex = 10
        Me.lblDescrip.Text = "lblDescrip"
        '
        'lblRegNo
        '
        Me.lblRegNo.BackColor = System.Drawing.SystemColors.Window
        Me.lblRegNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRegNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRegNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRegNo.Location = New System.Drawing.Point(8, 88)
        Me.lblRegNo.Name = "lblRegNo"
        Me.lblRegNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRegNo.Size = New System.Drawing.Size(141, 33)
        Me.lblRegNo.TabIndex = 9
        Me.lblRegNo.Text = "lblRegNo"
        '
        'lblMessage1
        '
        Me.lblMessage1.BackColor = System.Drawing.SystemColors.Window
        Me.lblMessage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMessage1.Location = New System.Drawing.Point(8, 16)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage1.Size = New System.Drawing.Size(441, 62)
        Me.lblMessage1.TabIndex = 8
        Me.lblMessage1.Text = "lblMessage1"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(21, 409)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(599, 33)
        Me.lblInfo.TabIndex = 11
        Me.lblInfo.Text = "lblInfo"
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(20, 8)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(593, 49)
        Me.lblHeader.TabIndex = 5
        Me.lblHeader.Text = "lblHeader"
        '
        'frmTruckSave
        '
        Me.AcceptButton = Me.cmdSave
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(632, 468)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Frame2, Me.cmdExit, Me.cmdSave, Me.Frame1, Me.lblInfo, Me.lblHeader})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(7, 26)
        Me.MinimizeBox = False
        Me.Name = "frmTruckSave"
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
