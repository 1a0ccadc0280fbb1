Partial Class frmVehProduct
#Region "Windows Form Designer generated code "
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
    Public WithEvents tbNewProd As System.Windows.Forms.TextBox
    Public WithEvents lblNewProd As System.Windows.Forms.Label
    Public WithEvents frNew As System.Windows.Forms.GroupBox
    Public WithEvents lblMessage2 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents lstProd As System.Windows.Forms.ListBox
    Public WithEvents lblTypeProd As System.Windows.Forms.Label
    Public WithEvents frDelete As System.Windows.Forms.GroupBox
    Public WithEvents lblMessage1 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Public WithEvents cmdAdd As System.Windows.Forms.Button
    Public WithEvents cmdDelete As System.Windows.Forms.Button
    Public WithEvents lblInfo As System.Windows.Forms.Label
    Public WithEvents lblHeader As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.frNew = New System.Windows.Forms.GroupBox
		Me.tbNewProd = New System.Windows.Forms.TextBox
		Me.lblNewProd = New System.Windows.Forms.Label
		Me.lblMessage2 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.frDelete = New System.Windows.Forms.GroupBox
		Me.lstProd = New System.Windows.Forms.ListBox
		Me.lblTypeProd = New System.Windows.Forms.Label
		Me.lblMessage1 = New System.Windows.Forms.Label
		Me.cmdExit = New System.Windows.Forms.Button
		Me.cmdAdd = New System.Windows.Forms.Button
		Me.cmdDelete = New System.Windows.Forms.Button
		Me.lblInfo = New System.Windows.Forms.Label
		Me.lblHeader = New System.Windows.Forms.Label
		Me.Frame2.SuspendLayout()
		Me.frNew.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.frDelete.SuspendLayout()
		Me.SuspendLayout()
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.AddRange(New System.Windows.Forms.Control(){Me.frNew, Me.lblMessage2})
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame2.Location = New System.Drawing.Point(24, 248)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(449, 161)
		Me.Frame2.TabIndex = 14
		Me.Frame2.TabStop = False
		Me.frNew.BackColor = System.Drawing.SystemColors.Control
		Me.frNew.Controls.AddRange(New System.Windows.Forms.Control(){Me.tbNewProd, Me.lblNewProd})
        Me.frNew.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frNew.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frNew.Location = New System.Drawing.Point(8, 88)
		Me.frNew.Name = "frNew"
		Me.frNew.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frNew.Size = New System.Drawing.Size(433, 65)
		Me.frNew.TabIndex = 5
		Me.frNew.TabStop = False
		Me.frNew.Text = "frNew"
		Me.tbNewProd.AcceptsReturn = True
		Me.tbNewProd.AutoSize = False
		Me.tbNewProd.BackColor = System.Drawing.SystemColors.Window
		Me.tbNewProd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tbNewProd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbNewProd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbNewProd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbNewProd.Location = New System.Drawing.Point(192, 24)
		Me.tbNewProd.MaxLength = 0
		Me.tbNewProd.Name = "tbNewProd"
		Me.tbNewProd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbNewProd.Size = New System.Drawing.Size(233, 25)
		Me.tbNewProd.TabIndex = 1
		Me.tbNewProd.Text = ""
		Me.lblNewProd.BackColor = System.Drawing.SystemColors.Window
		Me.lblNewProd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblNewProd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNewProd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNewProd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNewProd.Location = New System.Drawing.Point(8, 24)
		Me.lblNewProd.Name = "lblNewProd"
		Me.lblNewProd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNewProd.Size = New System.Drawing.Size(177, 25)
		Me.lblNewProd.TabIndex = 7
		Me.lblNewProd.Text = "lblNewProd"
		Me.lblMessage2.BackColor = System.Drawing.Color.Transparent
		Me.lblMessage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblMessage2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMessage2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblMessage2.Location = New System.Drawing.Point(8, 16)
		Me.lblMessage2.Name = "lblMessage2"
		Me.lblMessage2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMessage2.Size = New System.Drawing.Size(433, 65)
		Me.lblMessage2.TabIndex = 8
		Me.lblMessage2.Text = "lblMessage2"
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.AddRange(New System.Windows.Forms.Control(){Me.frDelete, Me.lblMessage1})
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame1.Location = New System.Drawing.Point(24, 64)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(450, 177)
		Me.Frame1.TabIndex = 10
		Me.Frame1.TabStop = False
		Me.frDelete.BackColor = System.Drawing.SystemColors.Control
		Me.frDelete.Controls.AddRange(New System.Windows.Forms.Control(){Me.lstProd, Me.lblTypeProd})
        Me.frDelete.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frDelete.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frDelete.Location = New System.Drawing.Point(8, 88)
		Me.frDelete.Name = "frDelete"
		Me.frDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frDelete.Size = New System.Drawing.Size(433, 79)
		Me.frDelete.TabIndex = 12
		Me.frDelete.TabStop = False
		Me.frDelete.Text = "frDelete"
		Me.lstProd.BackColor = System.Drawing.SystemColors.Window
		Me.lstProd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lstProd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstProd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstProd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstProd.ItemHeight = 14
		Me.lstProd.Location = New System.Drawing.Point(232, 24)
		Me.lstProd.Name = "lstProd"
		Me.lstProd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstProd.Size = New System.Drawing.Size(113, 44)
		Me.lstProd.TabIndex = 0
		Me.lblTypeProd.BackColor = System.Drawing.SystemColors.Window
		Me.lblTypeProd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblTypeProd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTypeProd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTypeProd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblTypeProd.Location = New System.Drawing.Point(8, 24)
		Me.lblTypeProd.Name = "lblTypeProd"
		Me.lblTypeProd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTypeProd.Size = New System.Drawing.Size(217, 44)
		Me.lblTypeProd.TabIndex = 13
		Me.lblTypeProd.Text = "lblTypeProd"
		Me.lblMessage1.BackColor = System.Drawing.Color.Transparent
		Me.lblMessage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblMessage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMessage1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblMessage1.Location = New System.Drawing.Point(8, 16)
		Me.lblMessage1.Name = "lblMessage1"
		Me.lblMessage1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMessage1.Size = New System.Drawing.Size(433, 65)
		Me.lblMessage1.TabIndex = 11
		Me.lblMessage1.Text = "lblMessage1"
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(488, 368)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(137, 41)
		Me.cmdExit.TabIndex = 4
		Me.cmdExit.Text = "cmdExit"
		Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAdd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAdd.Location = New System.Drawing.Point(488, 272)
		Me.cmdAdd.Name = "cmdAdd"
		Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAdd.Size = New System.Drawing.Size(137, 41)
		Me.cmdAdd.TabIndex = 2
		Me.cmdAdd.Text = "cmdAdd"
		Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDelete.Location = New System.Drawing.Point(488, 320)
		Me.cmdDelete.Name = "cmdDelete"
		Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDelete.Size = New System.Drawing.Size(137, 41)
		Me.cmdDelete.TabIndex = 3
		Me.cmdDelete.Text = "cmdDelete"
		Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblInfo.Location = New System.Drawing.Point(16, 424)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(605, 25)
		Me.lblInfo.TabIndex = 9
		Me.lblHeader.BackColor = System.Drawing.Color.Transparent
		Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 13.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblHeader.Location = New System.Drawing.Point(18, 8)
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeader.Size = New System.Drawing.Size(606, 45)
		Me.lblHeader.TabIndex = 6
		Me.lblHeader.Text = "lblHeader"
		Me.AcceptButton = Me.cmdExit
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.CancelButton = Me.cmdExit
		Me.ClientSize = New System.Drawing.Size(630, 439)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control(){Me.Frame2, Me.Frame1, Me.cmdExit, Me.cmdAdd, Me.cmdDelete, Me.lblInfo, Me.lblHeader})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Location = New System.Drawing.Point(7, 26)
		Me.MinimizeBox = False
		Me.Name = "frmVehProduct"
		Me.Frame2.ResumeLayout(False)
		Me.frNew.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.frDelete.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
