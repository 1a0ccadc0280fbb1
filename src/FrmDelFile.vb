' Handles the user's answer to a file deletion prompt. Yes calls TABLES.subDel_File_Record and No
' calls TABLES.subNO_delFile; neither handler here closes the form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmDelFile
	Inherits System.Windows.Forms.Form
	
	'===========================================================
	' This form is used to confirm Deletion of file.
	'===========================================================

	'Function Keys
	Const Key_Return As Short = 13
	
    Private Sub cmdNo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNo.Click
		Call TABLES.subNO_delFile
    End Sub

    Private Sub cmdYes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYes.Click
		Call TABLES.subDel_File_Record
    End Sub
	
    Private Sub frmDelFile_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' This runs on Load, before the form is first shown, so the height and width passed are
		' the form's designed size.
		Call UTIL.subCntrScrn(Me, Me.Height, Me.Width)
		
	End Sub
End Class
