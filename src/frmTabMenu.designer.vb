<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTabMenu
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
		subResizeForm(Me, "frmTabMenu")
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
	Public WithEvents cmdTrailer As System.Windows.Forms.Button
	Public WithEvents cmdTyre_Veh As System.Windows.Forms.Button
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdVehicle As System.Windows.Forms.Button
	Public WithEvents cmdTruck As System.Windows.Forms.Button
	Public WithEvents cmdTyre_Tra As System.Windows.Forms.Button
	Public WithEvents Line6 As System.Windows.Forms.Label
	Public WithEvents Line5 As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents lblMessage3 As System.Windows.Forms.Label
	Public WithEvents lblMessage2 As System.Windows.Forms.Label
	Public WithEvents lblMessage1 As System.Windows.Forms.Label
	Public WithEvents fraMessage As System.Windows.Forms.GroupBox
	Public WithEvents lblInfo As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.fraMessage = New System.Windows.Forms.GroupBox()
        Me.cmdTrailer = New System.Windows.Forms.Button()
        Me.cmdTyre_Veh = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdVehicle = New System.Windows.Forms.Button()
        Me.cmdTruck = New System.Windows.Forms.Button()
        Me.cmdTyre_Tra = New System.Windows.Forms.Button()
        Me.Line6 = New System.Windows.Forms.Label()
        Me.Line5 = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.lblMessage3 = New System.Windows.Forms.Label()
        Me.lblMessage2 = New System.Windows.Forms.Label()
        Me.lblMessage1 = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.fraMessage.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraMessage
        '
        Me.fraMessage.BackColor = System.Drawing.SystemColors.Control
        Me.fraMessage.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdTrailer, Me.cmdTyre_Veh, Me.cmdExit, Me.cmdVehicle, Me.cmdTruck, Me.cmdTyre_Tra, Me.Line6, Me.Line5, Me.Line1, Me.lblMessage3, Me.lblMessage2, Me.lblMessage1})
        Me.fraMessage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMessage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraMessage.Location = New System.Drawing.Point(55, 80)
        Me.fraMessage.Name = "fraMessage"
        Me.fraMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMessage.Size = New System.Drawing.Size(534, 329)
        Me.fraMessage.TabIndex = 9
        Me.fraMessage.TabStop = False
        Me.fraMessage.Text = "fraMessage"
        '
        'cmdTrailer
        '
        Me.cmdTrailer.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTrailer.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTrailer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTrailer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTrailer.Location = New System.Drawing.Point(367, 120)
        Me.cmdTrailer.Name = "cmdTrailer"
        Me.cmdTrailer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTrailer.Size = New System.Drawing.Size(160, 41)
        Me.cmdTrailer.TabIndex = 2
        Me.cmdTrailer.Text = "cmdTrailer"
        '
        'cmdTyre_Veh
        '
        Me.cmdTyre_Veh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTyre_Veh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTyre_Veh.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTyre_Veh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTyre_Veh.Location = New System.Drawing.Point(367, 64)
        Me.cmdTyre_Veh.Name = "cmdTyre_Veh"
        Me.cmdTyre_Veh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTyre_Veh.Size = New System.Drawing.Size(160, 41)
        Me.cmdTyre_Veh.TabIndex = 1
        Me.cmdTyre_Veh.Text = "cmdTyre_Veh"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(367, 280)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(160, 41)
        Me.cmdExit.TabIndex = 5
        Me.cmdExit.Text = "cmdExit"
        '
        'cmdVehicle
        '
        Me.cmdVehicle.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVehicle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVehicle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVehicle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVehicle.Location = New System.Drawing.Point(367, 16)
        Me.cmdVehicle.Name = "cmdVehicle"
        Me.cmdVehicle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVehicle.Size = New System.Drawing.Size(160, 41)
        Me.cmdVehicle.TabIndex = 0
        Me.cmdVehicle.Text = "cmdVehicle"
        '
        'cmdTruck
        '
        Me.cmdTruck.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTruck.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTruck.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTruck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTruck.Location = New System.Drawing.Point(367, 224)
        Me.cmdTruck.Name = "cmdTruck"
        Me.cmdTruck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTruck.Size = New System.Drawing.Size(160, 41)
        Me.cmdTruck.TabIndex = 4
        Me.cmdTruck.Text = "cmdTruck"
        '
        'cmdTyre_Tra
        '
        Me.cmdTyre_Tra.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTyre_Tra.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTyre_Tra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTyre_Tra.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTyre_Tra.Location = New System.Drawing.Point(367, 168)
        Me.cmdTyre_Tra.Name = "cmdTyre_Tra"
        Me.cmdTyre_Tra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTyre_Tra.Size = New System.Drawing.Size(160, 41)
        Me.cmdTyre_Tra.TabIndex = 3
        Me.cmdTyre_Tra.Text = "cmdTyre_Tra"
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.Location = New System.Drawing.Point(24, 272)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(494, 1)
        Me.Line6.TabIndex = 6
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line5.Location = New System.Drawing.Point(24, 216)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(494, 1)
        Me.Line5.TabIndex = 7
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(24, 112)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(494, 1)
        Me.Line1.TabIndex = 8
        '
        'lblMessage3
        '
        Me.lblMessage3.BackColor = System.Drawing.SystemColors.Control
        Me.lblMessage3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMessage3.Location = New System.Drawing.Point(24, 232)
        Me.lblMessage3.Name = "lblMessage3"
        Me.lblMessage3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage3.Size = New System.Drawing.Size(334, 25)
        Me.lblMessage3.TabIndex = 8
        Me.lblMessage3.Text = "lblMessage3"
        '
        'lblMessage2
        '
        Me.lblMessage2.BackColor = System.Drawing.SystemColors.Control
        Me.lblMessage2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMessage2.Location = New System.Drawing.Point(24, 132)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage2.Size = New System.Drawing.Size(334, 25)
        Me.lblMessage2.TabIndex = 11
        Me.lblMessage2.Text = "lblMessage2"
        '
        'lblMessage1
        '
        Me.lblMessage1.BackColor = System.Drawing.SystemColors.Control
        Me.lblMessage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMessage1.Location = New System.Drawing.Point(24, 28)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage1.Size = New System.Drawing.Size(334, 25)
        Me.lblMessage1.TabIndex = 10
        Me.lblMessage1.Text = "lblMessage1"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(14, 424)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(615, 34)
        Me.lblInfo.TabIndex = 7
        Me.lblInfo.Text = "lblInfo"
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(14, 15)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(596, 59)
        Me.lblHeader.TabIndex = 6
        Me.lblHeader.Text = "lblHeader"
        '
        'frmTabMenu
        '
        Me.AcceptButton = Me.cmdExit
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(630, 436)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.fraMessage, Me.lblInfo, Me.lblHeader})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(7, 26)
        Me.MinimizeBox = False
        Me.Name = "frmTabMenu"
        Me.fraMessage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
