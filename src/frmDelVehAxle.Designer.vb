Option Strict Off
Option Explicit On
Partial Friend Class frmDelVehAxle
#Region "Windows Form Designer generated code "
    Inherits System.Windows.Forms.Form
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
    Public WithEvents lblAxleNo As System.Windows.Forms.Label
    Public WithEvents lblAxle As System.Windows.Forms.Label
    Public WithEvents lblInfo As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdYes = New System.Windows.Forms.Button()
        Me.cmdNo = New System.Windows.Forms.Button()
        Me.lblAxleNo = New System.Windows.Forms.Label()
        Me.lblAxle = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmdYes
        '
        Me.cmdYes.BackColor = System.Drawing.SystemColors.Control
        Me.cmdYes.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdYes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdYes.Location = New System.Drawing.Point(40, 144)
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
        Me.cmdNo.Location = New System.Drawing.Point(200, 144)
        Me.cmdNo.Name = "cmdNo"
        Me.cmdNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNo.Size = New System.Drawing.Size(137, 41)
        Me.cmdNo.TabIndex = 0
        Me.cmdNo.Text = "cmdNo"
        '
        'lblAxleNo
        '
        Me.lblAxleNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblAxleNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAxleNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAxleNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblAxleNo.Location = New System.Drawing.Point(56, 96)
        Me.lblAxleNo.Name = "lblAxleNo"
        Me.lblAxleNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAxleNo.Size = New System.Drawing.Size(265, 25)
        Me.lblAxleNo.TabIndex = 4
        Me.lblAxleNo.Text = "lblAxleNo"
        '
        'lblAxle
        '
        Me.lblAxle.BackColor = System.Drawing.SystemColors.Control
        Me.lblAxle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAxle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAxle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblAxle.Location = New System.Drawing.Point(56, 64)
        Me.lblAxle.Name = "lblAxle"
        Me.lblAxle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAxle.Size = New System.Drawing.Size(265, 25)
        Me.lblAxle.TabIndex = 3
        Me.lblAxle.Text = "lblAxle"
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
        Me.lblInfo.Size = New System.Drawing.Size(353, 43)
        Me.lblInfo.TabIndex = 2
        Me.lblInfo.Text = "lblInfo"
        '
        'frmDelVehAxle
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(387, 206)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdYes)
        Me.Controls.Add(Me.cmdNo)
        Me.Controls.Add(Me.lblAxleNo)
        Me.Controls.Add(Me.lblAxle)
        Me.Controls.Add(Me.lblInfo)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(281, 120)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDelVehAxle"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
