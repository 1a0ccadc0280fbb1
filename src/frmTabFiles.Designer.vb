Partial Friend Class frmTabFiles
	Inherits System.Windows.Forms.Form

    Public WithEvents lstRegNo As System.Windows.Forms.ListBox
    Public WithEvents lstDescrip As System.Windows.Forms.ListBox
    Public WithEvents lblDescrip As System.Windows.Forms.Label
    Public WithEvents lblRegNo As System.Windows.Forms.Label
    Public WithEvents frDelete As System.Windows.Forms.GroupBox
    Public WithEvents lblMessage1 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents cmdDelete As System.Windows.Forms.Button
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents lblInfo As System.Windows.Forms.Label
    Public WithEvents lblHeader As System.Windows.Forms.Label
    Private components As System.ComponentModel.IContainer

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
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.frDelete = New System.Windows.Forms.GroupBox
        Me.lstRegNo = New System.Windows.Forms.ListBox
        Me.lstDescrip = New System.Windows.Forms.ListBox
        Me.lblDescrip = New System.Windows.Forms.Label
        Me.lblRegNo = New System.Windows.Forms.Label
        Me.lblMessage1 = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(components)
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.lblInfo = New System.Windows.Forms.Label
        Me.lblHeader = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.frDelete.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.frDelete)
        Me.Frame1.Controls.Add(Me.lblMessage1)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame1.Location = New System.Drawing.Point(16, 88)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(433, 273)
        Me.Frame1.TabIndex = 8
        Me.Frame1.TabStop = False
        '
        'frDelete
        '
        Me.frDelete.BackColor = System.Drawing.SystemColors.Control
        Me.frDelete.Controls.Add(Me.lstRegNo)
        Me.frDelete.Controls.Add(Me.lblDescrip)
        Me.frDelete.Controls.Add(Me.lblRegNo)
        Me.frDelete.Controls.Add(Me.lstDescrip)
        Me.frDelete.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frDelete.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frDelete.Location = New System.Drawing.Point(8, 88)
        Me.frDelete.Name = "frDelete"
        Me.frDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frDelete.Size = New System.Drawing.Size(417, 173)
        Me.frDelete.TabIndex = 9
        Me.frDelete.TabStop = False
        Me.frDelete.Text = "frDelete"
        '
        'lstRegNo
        '
        Me.lstRegNo.BackColor = System.Drawing.SystemColors.Window
        Me.lstRegNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstRegNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstRegNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRegNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstRegNo.ItemHeight = 14
        Me.lstRegNo.Location = New System.Drawing.Point(216, 55)
        Me.lstRegNo.Name = "lstRegNo"
        Me.lstRegNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstRegNo.Size = New System.Drawing.Size(135, 100)
        Me.lstRegNo.TabIndex = 0
        '
        'lstDescrip
        '
        Me.lstDescrip.BackColor = System.Drawing.SystemColors.Window
        Me.lstDescrip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstDescrip.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstDescrip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDescrip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstDescrip.ItemHeight = 14
        Me.lstDescrip.Location = New System.Drawing.Point(8, 55)
        Me.lstDescrip.Name = "lstDescrip"
        Me.lstDescrip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstDescrip.Size = New System.Drawing.Size(209, 100)
        Me.lstDescrip.TabIndex = 12
        '
        'lblDescrip
        '
        Me.lblDescrip.BackColor = System.Drawing.SystemColors.Window
        Me.lblDescrip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDescrip.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDescrip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDescrip.Location = New System.Drawing.Point(8, 32)
        Me.lblDescrip.Name = "lblDescrip"
        Me.lblDescrip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDescrip.Size = New System.Drawing.Size(209, 24)
        Me.lblDescrip.TabIndex = 3
        Me.lblDescrip.Text = "lblDescrip"
        '
        'lblRegNo
        '
        Me.lblRegNo.BackColor = System.Drawing.SystemColors.Window
        Me.lblRegNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRegNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRegNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRegNo.Location = New System.Drawing.Point(216, 32)
        Me.lblRegNo.Name = "lblRegNo"
        Me.lblRegNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRegNo.Size = New System.Drawing.Size(135, 24)
        Me.lblRegNo.TabIndex = 4
        Me.lblRegNo.Text = "lblRegNo"
        '
        'lblMessage1
        '
        Me.lblMessage1.BackColor = System.Drawing.SystemColors.Control
        Me.lblMessage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMessage1.Location = New System.Drawing.Point(8, 16)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage1.Size = New System.Drawing.Size(417, 65)
        Me.lblMessage1.TabIndex = 5
        Me.lblMessage1.Text = "lblMessage1"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(480, 336)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(140, 41)
        Me.cmdExit.TabIndex = 2
        Me.cmdExit.Text = "cmdExit"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDelete.Location = New System.Drawing.Point(480, 288)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDelete.Size = New System.Drawing.Size(137, 41)
        Me.cmdDelete.TabIndex = 1
        Me.cmdDelete.Text = "cmdDelete"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(19, 393)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(591, 46)
        Me.lblInfo.TabIndex = 6
        Me.lblInfo.Text = "lblInfo"
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(19, 16)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(596, 53)
        Me.lblHeader.TabIndex = 7
        Me.lblHeader.Text = "lblHeader"
        '
        'frmTabFiles
        '
        Me.AcceptButton = Me.cmdDelete
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(630, 425)
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lblHeader)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(7, 26)
        Me.MinimizeBox = False
        Me.Name = "frmTabFiles"
        Me.Frame1.ResumeLayout(False)
        Me.frDelete.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
