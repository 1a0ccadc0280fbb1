''' <summary>
''' Holds the program's shared state as one module of public fields and constants, readable and
''' writable from any code in the program. It groups Windows message box and classic VB error codes,
''' numeric codes for events, directions, forms and functions, and brake, tyre and retarder data
''' kept as parallel vehicle and trailer sets. It also holds DAO database and recordset fields and
''' native GDI and kernel32 declarations, and it replaces the User32 GetSystemMetrics call with one
''' that reads the primary screen. Nothing here enforces an order of calls, so whichever code runs
''' first decides the values that later code sees. The only fields filled at startup are the
''' fixed-size selection arrays and moWinUtil; every other field keeps its default until assigned.
''' </summary>
Module GLOBALS_Renamed

    ' ========================================================================
    ' Measures and location and sizes are given as : Twips

    Public Declare Function CreateCompatibleDC Lib "GDI" (ByVal hdc As Short) As Short
    ''' <summary>
    ''' Every handle and coordinate in these GDI declarations is a 16-bit Short, so any value above
    ''' 32767 cannot be passed through them.
    ''' </summary>
    Public Declare Function SelectObject Lib "GDI" (ByVal hdc As Short, ByVal hObject As Short) As Short
    ''' <summary>
    ''' StretchBlt scales the source rectangle XSrc, YSrc, nSrcWidth, nSrcHeight into the
    ''' destination rectangle X, Y, nWidth, nHght. dwRop is the only 32-bit argument because raster
    ''' operation codes need more than 16 bits.
    ''' </summary>
    Public Declare Function StretchBlt Lib "GDI" (ByVal hdc As Short, ByVal X As Short, ByVal Y As Short, ByVal nWidth As Short, ByVal nHght As Short, ByVal hSrcDC As Short, ByVal XSrc As Short, ByVal YSrc As Short, ByVal nSrcWidth As Short, ByVal nSrcHeight As Short, ByVal dwRop As Integer) As Short
    Public Declare Function DeleteDC Lib "GDI" (ByVal hdc As Short) As Short

    Private Const MISAREN_VERSION As String = "System VCADS Brake Function "
    ''' <summary>
    ''' These are the classic VB MousePointer values, with 11 for the hourglass and 0 for the
    ''' default pointer.
    ''' </summary>
    Public Const MP_HOURGLASS As Short = 11
    Public Const MP_NORMAL As Short = 0
    ''' <summary>
    ''' MB_ values are Windows MessageBox style flags that can be added together, so MB_ICONSTOP +
    ''' MB_OKCANCEL = 17. The ID values below are the button codes that MessageBox returns.
    ''' </summary>
    Public Const MB_ICONSTOP As Short = 16
    Public Const MB_ICONEXCLAMATION As Short = 48
    Public Const MB_OK As Short = 0
    Public Const MB_OKCANCEL As Short = 1
    Public Const MB_YESNOCANCEL As Short = 3
    Public Const MB_YESNO As Short = 4
    Public Const IDOK As Short = 1
    Public Const IDCANCEL As Short = 2
    Public Const IDABORT As Short = 3
    Public Const IDRETRY As Short = 4
    Public Const IDIGNORE As Short = 5
    Public Const IDYES As Short = 6
    Public Const IDNO As Short = 7
    Public iAutoPrint As Short

    ' Strings used for VAS on printers
    ' Will be loaded in language selected by GLOB_Language
    Public asT() As String


    Public Const PRT_PRINT_ERROR_MSG1 As Short = 149
    Public Const PRT_LENGTH_OF_LINE As Short = 90
    Public Const PRT_FONT_SIZE As Double = 9.75 'VB Units
    Public Const PRT_FONT_NAME As String = "Arial"


    Public Const MAX_WEIGHT As Short = 100
    Public Const MIN_WEIGHT As Short = 1
    Public Const DPI2MM As Short = 3

    ' Help file utilities

    Public Const WM_USER As Short = &H400s
    ''' <summary>
    ''' WM_USER is &amp;H400, which is 1024, so LB_SETTABSTOPS evaluates to 1028 and LB_FINDSTRING
    ''' to 1040.
    ''' </summary>
    Public Const LB_SETTABSTOPS As Integer = (WM_USER + 4)
    Public Const LB_FINDSTRING As Integer = (WM_USER + 16)

    ''' <summary>
    ''' These are classic VB run-time error numbers written in hex for comparison with Err.Number.
    ''' For example, &amp;H35 is 53, &amp;H4C is 76 and &amp;H3E is 62.
    ''' </summary>
    Public Const Err_DeviceUnavailable As Short = &H44s
    Public Const Err_DiskNotReady As Short = &H47s
    Public Const Err_FileAlreadyExists As Short = &H3As
    Public Const Err_TooManyFiles As Short = &H43s
    Public Const Err_RenameAcrossDisks As Short = &H4As
    Public Const Err_Path_FileAccessError As Short = &H4Bs
    Public Const Err_DeviceIO As Short = &H39s
    Public Const Err_DiskFull As Short = &H3Ds
    Public Const Err_BadFileName As Short = &H40s
    Public Const Err_BadFileNameOrNumber As Short = &H34s
    Public Const Err_FileNotFound As Short = &H35s
    Public Const Err_PathDoesNotExist As Short = &H4Cs
    Public Const Err_BadFileMode As Short = &H36s
    Public Const Err_FileAlreadyOpen As Short = &H37s
    Public Const Err_InputPastEndOfFile As Short = &H3Es

    Public Const HINSTANCE_ERROR As Short = 32


    Public Const SAECOMMDLLNAME As String = "LUI.DLL"

    '*************************************************************************
    ' ****     VARIABLES FOR DIFFERENT EVENTS & DIRECTIONS   ****************
    '*************************************************************************

    Public Const EVENT_EVALUATE As Short = 1
    ''' <summary>
    ''' The EVENT_ codes for vehicle and trailer are 2 and 3, while CONST_VEHICLE and CONST_TRAILER
    ''' below are 1 and 2. Comparing a value from one set against a constant from the other
    ''' therefore matches the wrong kind.
    ''' </summary>
    Public Const EVENT_VEHICLE As Short = 2
    Public Const EVENT_TRAILER As Short = 3
    Public Const DIRECTION_UP As Short = 0
    Public Const DIRECTION_EVALUATE As Short = 3
    ''' <summary>
    ''' This value is the negation of DIRECTION_EVALUATE, so its sign alone separates it from the
    ''' plain evaluate direction.
    ''' </summary>
    Public Const DIRECTION_EVALUATE_EXIT_CLICK As Short = -3
    Public Const DIRECTION_GRAPH As Short = 4
    Public Const DIRECTION_BRAKESPEC As Short = 5
    Public Const DIRECTION_BRAKEPOW As Short = 6
    Public Const DIRECTION_BRAKEPOWTR As Short = 7

    Public Const DIRECTION_TAB_VEH As Short = 8

    Public Const SAVEVEHICLE_NO As Short = 0
    Public Const SAVEVEHICLE_YES As Short = 1

    Public Const SAVETRAILER_NO As Short = 0
    Public Const SAVETRAILER_YES As Short = 1

    Public Const FUNCTION_NEW As Short = 0
    Public Const FUNCTION_CHANGE As Short = 1

    Public Const CONST_VEHICLE As Short = 1
    Public Const CONST_TRAILER As Short = 2

    ''' <summary>
    ''' FORM_ codes start at 0, while the nFORM_ codes below run from 1 to 11 with no repeats. A
    ''' Short that was never assigned is 0, which equals FORM_TABFILES but none of the nFORM_ codes.
    ''' </summary>
    Public Const FORM_TABFILES As Short = 0
    Public Const FORM_FETCHTRUCK As Short = 1


    Public globChoiceMade As Short
    Public globnPrePress As Short
    Public globnPrePressIndex As Short
    ''' <summary>
    ''' Each EFF_POW_ value is its suffix divided by 100, minus 0.4. For example, 450 / 100 - 0.4
    ''' gives 4.1, and 100 gives 0.6.
    ''' </summary>
    Public Const EFF_POW_100 As Double = 0.6
    Public Const EFF_POW_200 As Double = 1.6
    Public Const EFF_POW_300 As Double = 2.6
    Public Const EFF_POW_450 As Double = 4.1
    Public Const BRAKE_FACT As Double = 0.6
    Public Const EVOLV As Double = 12.7

    Public nEvent As Short
    Public nDirection As Short

    Public nFunction As Short
    Public nTruck As Short
    Public nFORM As Short
    Public Const nFORM_FRMBRAKEAXLE As Short = 1
    Public Const nFORM_FRMTABVEHICLE As Short = 2
    Public Const nFORM_FRMVEHICLETYPE As Short = 3
    Public Const nFORM_FRMTABVEHTYPE As Short = 4
    Public Const nFORM_FRMFETCHTRUCK As Short = 5
    Public Const nFORM_FRMTABFILES As Short = 6
    Public Const nFORM_FRMTABTYRE As Short = 7
    Public Const nFORM_FRMBRAKETRA As Short = 8
    Public Const nFORM_FRMTABVEHPROD As Short = 9
    Public Const nFORM_FRMVEHAXLE As Short = 10

    Public Const nFORM_FRMTABTYRETRA As Short = 11

    Public globnLaw As Short
    Public globn_Select_AdjPress As Short
    Public globn_SavePrint As Short
    Public Msg As String
    Public Msg_Eval As String
    Public Msg_Eval_Help As String
    Public Msg_Save_Eval As String
    Public nSaveVehicleNo As Short
    Public nSaveTrailerNo As Short


    Public Const INIFILE As String = "BRAKE.INI"
    Public Const INISECTION As String = "INIT"
    Public Const INILANGLABEL As String = "Language"

    Public globarrstrInfoTexts() As String

    Public globstrRegNo As String
    Public globstrRegNo_Ext As String
    Public globstrRegNo_Tra As String
    Public globstrRegNo_Ext_Tra As String

    Public globstrDescr_Veh As String
    Public globstrDescr_Tra As String
    Public globstrProduct As String
    Public globstrISO939 As String

    Public globstrVehicle_Driver As String
    Public globnDriver_AxleNo As Short
    Public globnWeightVeh As Single

    Public nIndBrakeDiam As Short
    Public nIndAxle As Short
    Public nHighestNumber As Short


    ''' <summary>
    ''' Arrays declared without bounds stay Nothing until a ReDim sizes them, and reading an element
    ''' before that throws NullReferenceException.
    ''' </summary>
    Public arrstrSaveDiam() As String
    Public arrstrSaveDiam_tum() As String

    Public arrnBrakeDiam() As Single
    Public arrstrType() As String
    Public arrstrTerm() As String
    Public arrnBrake_cyl() As Short
    Public arrnLever() As Short
    Public arrstrTyre_diam() As String
    Public arrgTyre_radie() As Single
    Public arrnTyre_factor() As Short
    Public arrnBrakeP_100() As Double
    Public arrnBrakeP_200() As Double
    Public arrnBrakeP_300() As Double
    Public arrnBrakeP_450() As Double
    Public nHighestNum_Ret_5 As Short
    Public nHighestNum_Ret_10 As Short
    Public nHighestNum_Ret_20 As Short
    Public nHighestNum_Ret_30 As Short
    Public nHighestNum_Ret_40 As Short
    Public nHighestNum_Ret_50 As Short
    Public nHighestNum_Ret_60 As Short

    Public arrgRet_5() As Single
    Public arrgRet_10() As Single
    Public arrgRet_15() As Single
    Public arrgRet_20() As Single
    Public arrgRet_30() As Single
    Public arrgRet_40() As Single
    Public arrgRet_50() As Single
    Public arrgRet_60() As Single
    ''' <summary>
    ''' Although the names start with arr, these four are single Single values rather than arrays,
    ''' and each starts at 0.
    ''' </summary>
    Public arrgSumRet_100 As Single
    Public arrgSumRet_200 As Single
    Public arrgSumRet_300 As Single
    Public arrgSumRet_450 As Single

    ' TRAILER ...
    Public globnAxnoTra As Short
    Public globnWeightTra As Single
    Public globnPrePressTra As Short
    Public globnPrePressIndexTra As Short
    Public nHighestNum_Tra As Short
    Public arrstrType_Tra() As String
    ''' <summary>
    ''' Several trailer arrays use different element types from their vehicle counterparts: Short
    ''' here against Single for arrnBrakeDiam, and Integer against Short for the tyre factor.
    ''' Copying between the two sets converts values, so 12.5 stored in a Short element becomes 12
    ''' by banker's rounding, and anything above 32767 throws OverflowException.
    ''' </summary>
    Public arrnBrakeDiam_Tra() As Short
    Public arrnBrake_cyl_Tra() As Short
    Public arrnLever_Tra() As Short
    Public arrstrTyre_diam_Tra() As String
    Public arrgTyre_radie_Tra() As Single
    Public arrnTyre_factor_Tra() As Integer
    Public arrnBrakeP_100_Tra() As Double
    Public arrnBrakeP_200_Tra() As Double
    Public arrnBrakeP_300_Tra() As Double
    Public arrnBrakeP_450_Tra() As Double
    Public arrgSumRet_100_Tra As Single
    Public arrgSumRet_200_Tra As Single
    Public arrgSumRet_300_Tra As Single
    Public arrgSumRet_450_Tra As Single

    ' NEW TABS ...
    Public nHighestNum_Ret_5_Tra As Short
    Public nHighestNum_Ret_10_Tra As Short
    Public nHighestNum_Ret_20_Tra As Short
    Public nHighestNum_Ret_30_Tra As Short
    Public nHighestNum_Ret_40_Tra As Short
    Public nHighestNum_Ret_50_Tra As Short
    Public nHighestNum_Ret_60_Tra As Short

    Public arrgRet_5_Tra() As Single
    Public arrgRet_10_Tra() As Single
    Public arrgRet_15_Tra() As Single
    Public arrgRet_20_Tra() As Single
    Public arrgRet_30_Tra() As Single
    Public arrgRet_40_Tra() As Single
    Public arrgRet_50_Tra() As Single
    Public arrgRet_60_Tra() As Single

    ' PictureBox Board choice...
    Public lst0Selected(3) As Short
    Public lst5Selected(3) As Short
    Public lst10Selected(3) As Short
    Public lst20Selected(3) As Short
    Public lst30Selected(3) As Short
    Public lst40Selected(3) As Short
    Public lst50Selected(3) As Short
    Public lst60Selected(3) As Short
    Public lstTrailSelected(3) As Short

    Public gdWDiff As Single
    Public gdHDiff As Single

    Public nScreen As Short
    Public Const VGA As Short = 0
    Public Const SVGA As Short = 1
    Public Const XGA As Short = 2
    Public Const SM_CXSCREEN As Short = 0

    Public fScalefactor As Single

    ''' <summary>
    ''' The registry subkey path uses backslash separators and is relative to whichever hive root
    ''' the caller opens.
    ''' </summary>
    Public Const REG_SETTINGS As String = "Software\torronix\Toolbox\Settings"


    ' VARIBLES FOR DATABASE CONNECTION

    Public Const VSPDB_ERRORMODE As Short = 0
    Public nConnId As Short

    ' DAO databases...
    Public bEveryThingsOK As Short
    ''' <summary>
    ''' As module fields, these DAO objects live for the whole process and are Nothing until
    ''' assigned. A recordset opened into one of them stays open until it is closed or replaced.
    ''' </summary>
    Public db_Brake As DAO.Database
    Public tb_Texts As DAO.Recordset 'Recordset, cDatabase settings
    Public tb_Vehicle_Prod As DAO.Recordset
    Public tb_Vehicle_Axle_Brake As DAO.Recordset
    Public tb_Tyre As DAO.Recordset
    Public tb_TyreTra As DAO.Recordset
    Public tb_TyreVeh As DAO.Recordset
    Public tb_Vehicle_Brake_Diam As DAO.Recordset
    Public tb_Vehicle_Driver As DAO.Recordset
    Public tb_Trailer_Brake As DAO.Recordset

    Public tb_Files As DAO.Recordset
    Public tb_Law_Limit As DAO.Recordset
    Public ssTrailerTyre As DAO.Recordset

    Public file_path As String

    'to handle language in LCID
    Public sCurrentLang As String


    ''' <summary>
    ''' Declare without a charset marshals strings as ANSI, which is why the Alias clauses point to
    ''' the A entry points. The handles here are 32-bit Integer values.
    ''' </summary>
    Public Declare Function LoadLibrary Lib "kernel32" Alias "LoadLibraryA" (ByVal lpLibFileName As String) As Integer
    Public Declare Function FreeLibrary Lib "kernel32" (ByVal hLibModule As Integer) As Integer
    Public Declare Function GlobalLock Lib "kernel32" (ByVal hMem As Integer) As Integer
    Public Declare Function GlobalSize Lib "kernel32" (ByVal hMem As Integer) As Integer
    Public Declare Function GlobalUnlock Lib "kernel32" (ByVal hMem As Integer) As Integer
    Public Declare Function lstrcpy Lib "kernel32" Alias "lstrcpyA" (ByVal lpString1 As String, ByVal lpString2 As String) As Integer

    ''' <summary>
    ''' Answers the metrics the code asks for from the primary screen, as User32 did: 0
    ''' (SM_CXSCREEN) the screen width, 16 and 17 the working area's width and height.
    ''' </summary>
    Public Function GetSystemMetrics(ByVal nIndex As Integer) As Integer
        Select Case nIndex
            Case SM_CXSCREEN
                ' These values come from the Windows Forms Screen class in pixels, not in twips as
                ' the header comment states. For example, on a 1920x1080 primary screen with a
                ' 40-pixel taskbar at the bottom, index 0 gives 1920 and index 17 gives 1040.
                Return Screen.PrimaryScreen.Bounds.Width
            Case 16
                Return Screen.PrimaryScreen.WorkingArea.Width
            Case 17
                Return Screen.PrimaryScreen.WorkingArea.Height
        End Select
        ' Any other index, such as 1, falls through the Select and returns 0, so a caller cannot
        ' tell an unsupported metric from a real zero.
        Return 0
    End Function

    ''' <summary>
    ''' As New creates the instance when the module's fields are first initialized, so moWinUtil is
    ''' never Nothing unless code later assigns it.
    ''' </summary>
    Public moWinUtil As New cWinUtil

End Module
