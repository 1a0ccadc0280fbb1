' Startup window that sends each button to a routine in another module and prepares the program
' while it is being built. The constructor registers the default instance and resizes the form. It
' then picks a picture for the screen mode and ends the process if another process with the same
' name is already running. Next it upgrades the database when a marker file exists, makes sure the
' TRUCK folder exists, reads the language from the registry and calls VEHICLE.fnInitiateProgram,
' ending the program if that fails. Each button's Enter handler writes help text to lblInfo, and
' closing the form runs the Exit path.
Option Strict Off
Option Explicit On
Imports Microsoft.Win32
Imports VB = Microsoft.VisualBasic
Friend Class frmBromSta
	Inherits System.Windows.Forms.Form
	
	Private Shared m_vb6FormDefInstance As frmBromSta
	Private Shared m_InitializingDefInstance As Boolean
	
	Const Key_Return As Short = 13
	
	Private Sub cmdEvaluate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEvaluate.Click
		' nDirection is set before the call so the shared value is already 3 when subEvaluateClick
		' runs.
		nDirection = 3
		EVALUATE.subEvaluateClick()
	End Sub
	Private Sub cmdEvaluate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEvaluate.Enter
		' Each Enter handler joins the button's own text entry and entry 231 with one space; only
		' the first index differs between buttons.
		lblInfo.Text = globarrstrInfoTexts(11) & Space(1) & globarrstrInfoTexts(231)
	End Sub
	
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		' globn_SavePrint is 0 on the exit path and 1 on the save/print path, set before the
		' SAVETRUC routine is called.
		globn_SavePrint = 0
		SAVETRUC.subExit_Click()
	End Sub
	Private Sub cmdExit_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Enter
		lblInfo.Text = globarrstrInfoTexts(8) & Space(1) & globarrstrInfoTexts(231)
	End Sub
	Private Sub cmdSavePrn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSavePrn.Click
		globn_SavePrint = 1
		SAVETRUC.subSavePrn_Click()
	End Sub

    Private Sub cmdSavePrn_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSavePrn.Enter
        lblInfo.Text = globarrstrInfoTexts(250) & Space(1) & globarrstrInfoTexts(231)
    End Sub
	
	Private Sub cmdTables_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTables.Click
		TABLES.SubTablesClick()
	End Sub
    Private Sub cmdTables_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTables.Enter
        lblInfo.Text = globarrstrInfoTexts(12) & Space(1) & globarrstrInfoTexts(231)
    End Sub
	
	Private Sub cmdTrailer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTrailer.Click
		TRAILER.subTrailerClick()
	End Sub
    Private Sub cmdTrailer_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTrailer.Enter
        lblInfo.Text = globarrstrInfoTexts(10) & Space(1) & globarrstrInfoTexts(231)
    End Sub
	
	Private Sub cmdVehicle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVehicle.Click
		VEHICLE.SubVehicleClick()
	End Sub
	Private Sub cmdVehicle_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVehicle.Enter
		lblInfo.Text = globarrstrInfoTexts(9) & Space(1) & globarrstrInfoTexts(231)
	End Sub
	
	Private Sub frmBromSta_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		' The title is copied from lblHeader on every activation, so it follows any change made to
		' the label while the form was in the background.
		Me.Text = lblHeader.Text ' Shows current vehicle-database.
	End Sub
	
	Private Sub frmBromSta_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
	End Sub
	
	Private Sub frmBromSta_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		' Closing the window runs the same routine as the Exit button, including resetting
		' globn_SavePrint to 0.
		cmdExit_Click(cmdExit, New System.EventArgs())
	End Sub
	
	<System.STAThread()> Public Shared Sub Main()
		' My.Forms returns the project's default instance, so building it runs the whole startup
		' sequence in the constructor.
		System.Windows.Forms.Application.Run(My.Forms.frmBromSta)
	End Sub
	
	Public Sub New()
		MyBase.New()
		' The form becomes the default instance when DefInstance is building it (flag set), or
		' when it is the entry-point type; an exception from the entry-point lookup is swallowed
		' and leaves no default.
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
        Dim strBasedir As String ' Base path according to Tech-tool shell.
        Dim f_obj As Microsoft.Win32.RegistryKey ' Object for retreiving registry settings.
		
		' Resizing comes first so the picture placement below reads control positions after
		' scaling.
		Call UTIL.subResizeForm(Me, "frmBromSta")
		
		'********************************
		
		'   select appropriate pictures
		'--------------------------------
		'*******************************
		Select Case nScreen
			' nScreen 2, 1 and 0 each show one picture; any other value leaves all three as the
			' designer set them.
			Case 2 ' 1024x768
				img1024768.Visible = True
				img1024768.Top = cmdVehicle.Top
				img1024768.Left = lblHeader.Left
				img1024768.Visible = True
			Case 1 ' 800x600
				img800600.Visible = True
			Case 0 ' 640x 480
				Image1.Visible = True
		End Select
		
		'********************************
		
		
		
		'Move the picMIRALIOLogo pict to the top field.
		picMIRALIOLoggo.Left = cmdVehicle.Left
		picMIRALIOLoggo.Top = lblHeader.Top
		
		' Image1 is aligned with the header and the Vehicle button, matching where img1024768 is
		' placed in the 1024x768 case.
		Image1.Left = lblHeader.Left
        Image1.Top = cmdVehicle.Top

        ' If mainprogram is running, then terminate this "brake-program" (loading many MDB).
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName), 1) > 0 Then
            End
        End If

        '************************************************
        '   selecting Language as in TechTool shell
        '------------------------------------------------

        strBasedir = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Tech Tool\Toolbox\Brake\"
        ' Check for current database. Upgrade to new version in necessary
        If VEHICLE.fnDoesFileExist(strBasedir & "\brake.tmp") Then
            ' The upgrade runs only when brake.tmp is found in the base folder, before the TRUCK
            ' folder is checked.
            VEHICLE.subUpgradeFromPreviousDatabase()
        End If
        'Give the current directory.
        file_path = strBasedir & "\TRUCK\"
        'Test if directory exists.

        If Not IO.Directory.Exists(file_path) Then
            'If not found, it will be created.
            IO.Directory.CreateDirectory(file_path)
        End If

        ' If the key is missing, OpenSubKey returns Nothing and sCurrentLang is left as it is.
        f_obj = Registry.LocalMachine.OpenSubKey("Software\torronix\Toolbox\Settings", False)
        If f_obj IsNot Nothing Then
            ' GetValue returns Object, and Option Strict Off lets it convert implicitly to the
            ' language variable; a missing value gives Nothing.
            sCurrentLang = f_obj.GetValue("Language")
            f_obj.Close() 'Close the Registry Key
        End If
        '-----------------------------------------------

        '+++++++++++++++++++++++++++++++++++++++++++++++
        Cursor.Current = Cursors.WaitCursor

        'start program
        If VEHICLE.fnInitiateProgram() = -1 Then
            ' Only a return of -1 counts as success; any other value shows the error and ends the
            ' program while still in the constructor.
            globChoiceMade = 0
            'Turn off the wait cursor
            Cursor.Current = Cursors.Default
        Else
            Msg = "Can't open TextTabel Brake Error"
            MessageBox.Show(Msg, " ", MessageBoxButtons.OK, MessageBoxIcon.Error)

            'Turn off the wait cursor
            Cursor.Current = Cursors.Default
            End
        End If
    End Sub
	
	Public Shared Property DefInstance() As frmBromSta
		Get
			' A disposed default instance is replaced, so closing the form and asking again yields
			' a fresh one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag makes the constructor store itself as the default instance even when it
				' is not the entry-point type.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmBromSta()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmBromSta)
			' Assigning Nothing makes the next Get build a new form.
			m_vb6FormDefInstance = Value
		End Set
	End Property
End Class
