Option Strict Off
Option Explicit On
Partial Friend Class frmDelTyreTra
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
    Public WithEvents lbBrakeDiam As System.Windows.Forms.Label
    Public WithEvents lblInfo As System.Windows.Forms.Label
    Public WithEvents lbDiam As System.Windows.Forms.Label
    Public WithEvents lbRadie As System.Windows.Forms.Label
    Public WithEvents lbFactor As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdYes = New System.Windows.Forms.Button()
        Me.cmdNo = New System.Windows.Forms.Button()
        Me.lbBrakeDiam = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lbDiam = New System.Windows.Forms.Label()
        Me.lbRadie = New System.Windows.Forms.Label()
        Me.lbFactor = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmdYes
        '
        Me.cmdYes.BackColor = System.Drawing.SystemColors.Control
        Me.cmdYes.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdYes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdYes.Location = New System.Drawing.Point(27, 219)
        Me.cmdYes.Name = "cmdYes"
        Me.cmdYes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdYes.Size = New System.Drawing.Size(129, 42)
        Me.cmdYes.TabIndex = 1
        Me.cmdYes.Text = "cmdYes"
        '
        'cmdNo
        '
        Me.cmdNo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNo.Location = New System.Drawing.Point(180, 219)
        Me.cmdNo.Name = "cmdNo"
        Me.cmdNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNo.Size = New System.Drawing.Size(129, 42)
        Me.cmdNo.TabIndex = 0
        Me.cmdNo.Text = "cmdNo"
        '
        'lbBrakeDiam
        '
        Me.lbBrakeDiam.BackColor = System.Drawing.SystemColors.Control
        Me.lbBrakeDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbBrakeDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBrakeDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbBrakeDiam.Location = New System.Drawing.Point(47, 176)
        Me.lbBrakeDiam.Name = "lbBrakeDiam"
        Me.lbBrakeDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbBrakeDiam.Size = New System.Drawing.Size(241, 25)
        Me.lbBrakeDiam.TabIndex = 6
        Me.lbBrakeDiam.Text = "lbBrakeDiam"
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblInfo.Location = New System.Drawing.Point(15, 8)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(315, 59)
        Me.lblInfo.TabIndex = 5
        Me.lblInfo.Text = "lblInfo"
        '
        'lbDiam
        '
        Me.lbDiam.BackColor = System.Drawing.SystemColors.Control
        Me.lbDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbDiam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbDiam.Location = New System.Drawing.Point(47, 80)
        Me.lbDiam.Name = "lbDiam"
        Me.lbDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbDiam.Size = New System.Drawing.Size(241, 25)
        Me.lbDiam.TabIndex = 4
        Me.lbDiam.Text = "lbDiam"
        '
        'lbRadie
        '
        Me.lbRadie.BackColor = System.Drawing.SystemColors.Control
        Me.lbRadie.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbRadie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRadie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbRadie.Location = New System.Drawing.Point(47, 112)
        Me.lbRadie.Name = "lbRadie"
        Me.lbRadie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbRadie.Size = New System.Drawing.Size(241, 25)
        Me.lbRadie.TabIndex = 3
        Me.lbRadie.Text = "lbRadie"
        '
        'lbFactor
        '
        Me.lbFactor.BackColor = System.Drawing.SystemColors.Control
        Me.lbFactor.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbFactor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFactor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbFactor.Location = New System.Drawing.Point(47, 144)
        Me.lbFactor.Name = "lbFactor"
        Me.lbFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbFactor.Size = New System.Drawing.Size(241, 25)
        Me.lbFactor.TabIndex = 2
        Me.lbFactor.Text = "lbFactor"
        '
        'frmDelTyreTra
        '
        Me.AcceptButton = Me.cmdYes
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(338, 270)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdYes)
        Me.Controls.Add(Me.cmdNo)
        Me.Controls.Add(Me.lbBrakeDiam)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lbDiam)
        Me.Controls.Add(Me.lbRadie)
        Me.Controls.Add(Me.lbFactor)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Location = New System.Drawing.Point(488, 159)
        Me.Name = "frmDelTyreTra"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
