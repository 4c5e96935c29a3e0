' Runs the main MDI window of the reactor simulation and the startup, menu, save and restore paths
' around the chrnob_32.dll model. Load picks an initial-data file and reads it as 4-byte values
' into GLOBALRX.game_data, checking its length against the count that GET_DATA_CNT reports. It
' then opens the timer window and the control board, hands the data to the DLL, and resets
' parameters, malfunctions, cost timers and trends. Menu handlers open child windows or call DLL
' repair routines, which return a negative value when the budget is short; save and restore move
' the same value array between the DLL and a binary file. Closing is steered by
' GLOBALRX.ALL_OVER_NOW: 0 asks the user, above 0 closes without asking, and above 1 also
' relaunches ICSELECT.exe. CBStatic is created in the Resize handler, and Load and most handlers
' expect it to exist.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Friend Class MainForm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Window show modes passed as nCmdShow to WinExec; of these only SW_SHOWNORMAL is used, by the
    ''' ICSELECT relaunch in MainForm_FormClosed.
    ''' </summary>
    Private Const SW_SHOWNORMAL As Short = 1
    Private Const SW_SHOWMAXIMIZED As Short = 3
    Private Const SW_SHOW As Short = 5
    Private Const SW_SHOWNA As Short = 8
    ''' <summary>
    ''' Win32 access right to wait on a process; Help_it_Click asks for it when opening a handle to
    ''' the help viewer it starts.
    ''' </summary>
    Private Const SYNCHRONIZE As Integer = &H100000

    ''' <summary>
    ''' Control board window, created by MainForm_Resize the first time the form has a handle. It is
    ''' never set back to Nothing here, and Load, the layout items and the help and diagnostics
    ''' items all dereference it.
    ''' </summary>
    Public CBStatic As controlboard

    ''' <summary>
    ''' Shared trend windows. Save and restore close TrendsStatic only when GLOBALRX.trendsv_loaded
    ''' is set, and close STrends only when the timer window's blnDoSoonerstyleTrends flag is on.
    ''' </summary>
    Public Shared TrendsStatic As TRENDSv
    Public Shared STrends As SDISPLAY


    Public model_timer As model_timer 'procini
    ''' <summary>
    ''' Load sets this to False before testing it, so in the shown code the File menu always ends up
    ''' hidden and disabled.
    ''' </summary>
    Public blnPaidVersion As Boolean

    ''' <summary>
    ''' Short is 16-bit and Integer is 32-bit in these declarations. Every chrnob_32.dll entry takes
    ''' its arguments ByRef, so a literal such as the 2 in SETPAR(2, ...) reaches the DLL as the
    ''' address of a temporary value.
    ''' </summary>
    Private Declare Function WinExec Lib "Kernel32" (ByVal lpCmdLine As String, ByVal nCmdShow As Short) As Integer
    Private Declare Function GetLastError Lib "Kernel32" () As Integer
    ''' <summary>
    ''' Returns how many 4-byte values an initial-data file holds. Startup and restore require the
    ''' file length to equal this count times 4, and save writes this many values.
    ''' </summary>
    Private Declare Function GET_DATA_CNT Lib "chrnob_32.dll" (ByRef I As Short) As Integer
    ''' <summary>
    ''' RET_IC_DATA copies the model state into the array before a save, and SET_IC_DATA loads the
    ''' array into the model after startup or restore. Both take the first array element and the
    ''' value count.
    ''' </summary>
    Private Declare Function RET_IC_DATA Lib "chrnob_32.dll" (ByRef lPARAM As Single, ByRef LNTH As Integer) As Integer
    Private Declare Function SET_IC_DATA Lib "chrnob_32.dll" (ByRef lPARAM As Single, ByRef LNTH As Integer) As Integer
    Private Declare Function OpenProcess Lib "Kernel32" (ByVal dw_DACC As Integer, ByVal binherit As Integer, ByVal dwprocessid As Integer) As Integer
    Private Declare Function CloseHandle Lib "Kernel32" (ByVal h_obj As Integer) As Integer
    Private Declare Function GetModuleHandle Lib "Kernel32" Alias "GetModuleHandleA" (ByVal filename As String) As Integer
    Private Declare Function GetModuleUsage Lib "Kernel32" (ByVal hModule As Short) As Integer
    Private Declare Sub FreeLibrary Lib "Kernel32" (ByVal hLibModule As Short)
    Private Declare Function LoadLibrary Lib "Kernel32" (ByVal lpLibFileName As String) As Integer
    Private Declare Function GetModuleFileName Lib "Kernel32" Alias "GetModuleFileNameA" (ByVal hModule As Integer, ByVal lpFileName As String, ByVal nSize As Integer) As Integer
    Private Declare Sub RXPROF Lib "chrnob_32.dll" ()
    Private Declare Function GETPRF Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short) As Single
    Private Declare Sub REACTRX Lib "chrnob_32.dll" (ByRef T As Single)
    Private Declare Function GETMK Lib "chrnob_32.dll" () As Single
    Private Declare Function GETXE Lib "chrnob_32.dll" (ByRef I As Short) As Single
    Private Declare Function GETFLX Lib "chrnob_32.dll" () As Single
    Private Declare Sub GETTHR Lib "chrnob_32.dll" (ByRef lPARAM As Single)
    Private Declare Sub TRIPIT Lib "chrnob_32.dll" (ByRef IVAL As Short, ByRef I As Short)
    Private Declare Sub INITRX Lib "chrnob_32.dll" ()
    Private Declare Sub INITXE Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Single)
    Private Declare Function GETROD Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short) As Single
    Private Declare Sub SETROD Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short, ByRef j As Short, ByRef k As Short)
    Private Declare Function GETFUL Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short) As Single
    Private Declare Sub setful Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short, ByRef j As Short)
    Private Declare Function GETRAT Lib "chrnob_32.dll" (ByRef I As Short) As Single
    Private Declare Function GETMOV Lib "chrnob_32.dll" (ByRef I As Short) As Single
    Private Declare Sub SETSPT Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short)
    Private Declare Function GETSPT Lib "chrnob_32.dll" () As Single
    Private Declare Function GETERR Lib "chrnob_32.dll" () As Single
    Private Declare Sub SETAUT Lib "chrnob_32.dll" (ByRef I As Short)
    Private Declare Function GETAUT Lib "chrnob_32.dll" (ByRef j As Short) As Short
    Private Declare Sub SETPMP Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short)
    Private Declare Function GETFLO Lib "chrnob_32.dll" (ByRef I As Short) As Single
    Private Declare Sub GETPMP Lib "chrnob_32.dll" (ByRef lPARAM As Short, ByRef p1 As Single)
    Private Declare Sub GETVLV Lib "chrnob_32.dll" (ByRef lPARAM As Single)
    Private Declare Function GETTRM Lib "chrnob_32.dll" (ByRef I As Short) As Single
    Private Declare Sub GETTMP Lib "chrnob_32.dll" (ByRef lPARAM As Object, ByRef p1 As Object)
    Private Declare Sub GETCPR Lib "chrnob_32.dll" (ByRef lPARAM As Object)
    Private Declare Function GETTEM Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short, ByRef D As Short) As Single
    Private Declare Function GETDRM Lib "chrnob_32.dll" (ByRef I As Short) As Single
    Private Declare Function GETFED Lib "chrnob_32.dll" (ByRef I As Short) As Single
    Private Declare Function GETCOR Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short, ByRef D As Short) As Single
    Private Declare Function GETXEF Lib "chrnob_32.dll" () As Short
    Private Declare Sub XEONOF Lib "chrnob_32.dll" (ByRef I As Short)
    Private Declare Function GETBYS Lib "chrnob_32.dll" (ByRef I As Short) As Single
    Private Declare Function GETISO Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short) As Single
    Private Declare Function SETCND Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short) As Short
    Private Declare Function GETCND Lib "chrnob_32.dll" (ByRef I As Short) As Single
    Private Declare Function GETCNT Lib "chrnob_32.dll" (ByRef I As Short) As Integer
    Private Declare Function RETDAT Lib "chrnob_32.dll" (ByRef lPARAM As Object, ByRef I As Short) As Short
    Private Declare Sub GRINIT Lib "chrnob_32.dll" ()
    Private Declare Sub GRAPHS Lib "chrnob_32.dll" ()
    Private Declare Function GETPLT Lib "chrnob_32.dll" () As Short
    Private Declare Sub GRFMAX Lib "chrnob_32.dll" (ByRef XM As Short, ByRef YT As Short, ByRef XD As Short)
    Private Declare Function GETYS Lib "chrnob_32.dll" (ByRef GR As Short, ByRef XD As Short, ByRef XM As Short, ByRef LY1 As Short, ByRef LY2 As Short) As Short
    Private Declare Sub GETPEN Lib "chrnob_32.dll" (ByRef LY2 As Short)
    Private Declare Function GETPCL Lib "chrnob_32.dll" (ByRef n As Short) As Short
    Private Declare Function GETPPX Lib "chrnob_32.dll" (ByRef n As Short) As Short
    Private Declare Function GETRGB Lib "chrnob_32.dll" (ByRef I As Integer) As Integer
    Private Declare Sub GTPNAM Lib "chrnob_32.dll" (ByRef n As Short, ByRef lp As String)
    Private Declare Sub GTPUNI Lib "chrnob_32.dll" (ByRef n As Short, ByRef lp As String)
    Private Declare Sub SETPLT Lib "chrnob_32.dll" (ByRef I As Short)
    Private Declare Function GETUNI Lib "chrnob_32.dll" () As Short
    Private Declare Sub SETUNI Lib "chrnob_32.dll" (ByRef I As Short)
    Private Declare Sub STTCOR Lib "chrnob_32.dll" (ByRef I As Short)
    Private Declare Function GTTCOR Lib "chrnob_32.dll" () As Short
    Private Declare Function GTZFLX Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short) As Single
    Private Declare Sub SETTRB Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short)
    Private Declare Function GETTRB Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short) As Short
    Private Declare Sub SETDAR Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short)
    Private Declare Function GETDAR Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short) As Short
    Private Declare Sub SETPAR Lib "chrnob_32.dll" (ByRef I As Short, ByRef iPAR As Short)
    Private Declare Function GETPAR Lib "chrnob_32.dll" (ByRef I As Short) As Short
    Private Declare Sub DOALAR Lib "chrnob_32.dll" ()
    Private Declare Sub COSTST Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short)
    Private Declare Function COSTGT Lib "chrnob_32.dll" (ByRef I As Short) As Single
    Private Declare Sub STTIMS Lib "chrnob_32.dll" (ByRef I As Short, ByRef id As Short)
    Private Declare Sub SETRUP Lib "chrnob_32.dll" (ByRef valu As Single, ByRef I As Short, ByRef j As Short)
    Private Declare Function SETECC Lib "chrnob_32.dll" (ByRef valu As Single, ByRef id As Short, ByRef I As Short, ByRef j As Short) As Short
    Private Declare Sub GETECC Lib "chrnob_32.dll" (ByRef id As Short, ByRef I As Short, ByRef j As Short, ByRef lPARAM As Single)

    ''' <summary>
    ''' The order of steps matters: the data file is read before any window opens, the board must
    ''' exist before ALARMS is touched, and SET_IC_DATA runs only after the units and trends are
    ''' initialised. Any failure to find or validate the data file jumps to data_exc_pt_lbl, which
    ''' closes the application.
    ''' </summary>
    Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Setting this to False here decides the File menu visibility a few steps below.
        blnPaidVersion = False
        ' Made here, not with the field: SDISPLAY takes MainForm as its owner, so MainForm must exist.
        STrends = New SDISPLAY

        ' Zero means a later close asks the user for confirmation; the error path at the end of
        ' this method sets it to 1 to skip that question.
        GLOBALRX.ALL_OVER_NOW = 0 'server window 
        Dim strFileName As String 'iniitilazation file
        Dim intIOS As Integer 'file i/o stat 
        Dim intFileHnd As Object ' file number
        Dim intJ As Short
        Dim intCnt As Integer 'count of passed data
        Dim sngOffPwr As Single 'power to get MAX Off-Line
        Dim strDataFile As String 'initial data file to read
        Dim i As Integer
        Dim malfp As Object

        Dim brk As String = vbCrLf

        GLOBALRX.ALLOW_NEXT_AVI = False 'logics for procmain - show avi after welcome
        GLOBALRX.DISABLE_AVI_PLAYBACK = True 'logics for procmain - show avi after welcome
        GLOBALRX.Override_AVI_PLAYBACK = False 'logics for procmain - show avi after welcome


        '=========================================================================+
        ' INITIILIZE DATA
        '=========================================================================+
        GLOBALRX.Window_title = "Chernobyl RBMK Reactor Unit 3"

        'dll used for gauges to monitor - icons and charts
        GLOBALRX.dll_filename.Value = "chrnob_32.dll"
        'drive initialization files
        PROCINI.GetDriveStrings() '               ' set ddrive letter

        'client number from the command line (/1 - /4), default is 4
        If VB.Command() <> "" Then
            ' The switches are checked only when the command line is not empty, and each must
            ' match a whole argument exactly. Unknown arguments give client 4, and an empty
            ' command line leaves Who_r_you unchanged.
            If My.Application.CommandLineArgs.Contains("/1") Then
                GLOBALRX.Who_r_you = 1
            ElseIf My.Application.CommandLineArgs.Contains("/2") Then
                GLOBALRX.Who_r_you = 2
            ElseIf My.Application.CommandLineArgs.Contains("/3") Then
                GLOBALRX.Who_r_you = 3
            ElseIf My.Application.CommandLineArgs.Contains("/4") Then
                GLOBALRX.Who_r_you = 4
            Else
                GLOBALRX.Who_r_you = 4
            End If
        End If

        ' Maps the client number to an initial-data file name and to the off-line power later
        ' passed to COSTST.
        Select Case GLOBALRX.Who_r_you

            Case 1

                strFileName = "chernobyl01.icd"
                sngOffPwr = 15000 '15078 mwt  6220 mwe compare RBMK - 4

            Case 2

                strFileName = "chernobyl02.icd"
                sngOffPwr = 20000 '19846 mwt  8192 mwe  compare RBMK -6

            Case 3

                strFileName = "chernobyl03.icd"
                sngOffPwr = 35000 '37053 mwt 15295 mwe compare RBMK - 10

            Case 4

                strFileName = "chernobyl04.icd"
                sngOffPwr = 45000 '42832 mwt 17690 mwe compare RBMK -10

            Case Else

                strFileName = "chernobyl01.icd"
                sngOffPwr = 30000

        End Select

        ' These two assignments replace whatever the Select Case chose, so every client loads
        ' chernobyl04.icd and uses 45000.
        strFileName = "chernobyl04.icd"
        sngOffPwr = 45000 '42832 mwt 17690 mwe compare RBMK -10

        ' The old diagnostics, save and restore items are hidden and disabled. The "_new" save and
        ' restore items only get their captions here.
        diag_it.Enabled = False 'DVB-3531
        diag_it.Visible = False 'user specific set change in procini UCASE(MODL_NAME)(7:7) = "U" ' FALSE here sets global 'yes its true
        save_it.Enabled = False 'DVB-3524
        save_it.Visible = False 'user specific set change in procini UCASE(MODL_NAME)(7:7) = "U" ' FALSE here sets global 'yes its true
        save_it_new.Text = "Save"
        restore_it.Enabled = False 'DVB-3525
        restore_it.Visible = False 'user specific set change in procini UCASE(MODL_NAME)(7:7) = "U" ' FALSE here sets global 'yes its true
        restore_it_new.Text = "Restore"


        ' The File menu is shown and enabled only when blnPaidVersion is True.
        If blnPaidVersion = True Then
            file_menu.Enabled = True
            file_menu.Visible = True 'user specific set change in procini UCASE(MODL_NAME)(7:7) = "U" ' FALSE here sets global 'yes its true
        Else
            file_menu.Enabled = False
            file_menu.Visible = False
        End If

        ' InStr runs on the upper-cased command line, so "/s" also matches, as does any argument
        ' that merely contains "/S". With the switch, no file is read and ic_Dword_count stays 0,
        ' so SET_IC_DATA is skipped further down.
        If InStr(1, UCase(VB.Command()), "/S") = 0 Then

            If GLOBALRX.IC_DATA_PATH <> "" Then

                ' Without a configured IC_DATA_PATH, the bare file name is resolved against the
                ' process's current directory.
                strDataFile = GLOBALRX.IC_DATA_PATH & "\" & strFileName

            Else

                strDataFile = strFileName

            End If

            ' Startup and restore pass mode 2 and save passes mode 1. Only a return of 1 lets
            ' reading go ahead; any other value takes the error path.
            intIOS = PROCINI.CONFIRM_FILE(strDataFile, 2)

            ' Cleared first so that the count is nonzero only after a complete read.
            GLOBALRX.ic_Dword_count = 0
            If intIOS = 1 Then

                intCnt = GET_DATA_CNT(4)
                ' Each value is a 4-byte Single, so a count of 1000 needs a file of exactly 4000
                ' bytes. A file of 3996 or 4004 bytes goes to the error path.
                If FileLen(strDataFile) = (intCnt * 4) Then

                    intFileHnd = FreeFile()
                    FileOpen(intFileHnd, strDataFile, OpenMode.Binary)
                    ' The position argument 1 starts reading at the first byte of the file. Each
                    ' FileGet without a position continues from where the previous one stopped.
                    FileGet(intFileHnd, GLOBALRX.game_data(0), 1)

                    ' The EOF test keeps the loop from reading past the end of the file.
                    For i = 1 To intCnt

                        If Not EOF(intFileHnd) Then

                            FileGet(intFileHnd, GLOBALRX.game_data(i))

                        End If
                    Next

                    ' FileClose with no arguments closes every file opened through FileOpen.
                    FileClose()

                    ' Recording the count is what lets the SET_IC_DATA step below run.
                    GLOBALRX.ic_Dword_count = intCnt

                Else

                    GoTo data_exc_pt_lbl

                End If

            Else

                GoTo data_exc_pt_lbl

            End If

        End If

        ' The default instance: UNITSMDI and DISPLAY set this window's menus through it.
        model_timer = My.Forms.model_timer
        ' The timer window is the default instance, so code elsewhere reaching
        ' My.Forms.model_timer sees this same window.
        model_timer.WindowState = FormWindowState.Normal
        VB6.ShowForm(model_timer, VB6.FormShowConstants.Modeless)
        model_timer.WindowState = FormWindowState.Normal

        ' Hides and disables the temperature confirm and step tools, the TEMP menu, the
        ' malfunction item and the video help item on the timer window.
        model_timer.tbTempConfirm.Enabled = False
        model_timer.tbTempConfirm.Visible = False
        model_timer.tbTempStep.Enabled = False
        model_timer.tbTempStep.Visible = False
        model_timer.TEMPToolStripMenuItem.Enabled = False
        model_timer.TEMPToolStripMenuItem.Visible = False
        model_timer.Malf_it.Enabled = False 'DVB-3962
        model_timer.Malf_it.Visible = False 'DVB-3962
        model_timer.video_hlp.Enabled = False 'DVB-4048
        model_timer.video_hlp.Visible = False 'DVB-4048
        ' Puts the timer window at the left edge, 1000 twips above the bottom of the screen. At 96
        ' DPI that is about 67 pixels, so a 200-pixel window on a 1080-pixel screen gets Top of
        ' about 813.
        If model_timer.WindowState = FormWindowState.Normal Then

            model_timer.Left = 0
            model_timer.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(model_timer.Height) - 1000)

        End If

        ' Maximizing raises Resize. When that has not produced the board yet, it is created by the
        ' direct call that follows, because CBStatic.ALARMS is used further down.
        Show()
        WindowState = FormWindowState.Maximized
        ' Mono resizes a window only once it is on screen, after Load, so the board is made here.
        If CBStatic Is Nothing Then MainForm_Resize(Me, EventArgs.Empty)

        ' Units and trends are initialised before the model gets the data. The INI unit settings
        ' are applied only after SET_IC_DATA.
        UNITSMDI.SET_VB_UNITS()
        UNITSMDI.INIT_UNITS()
        DISPLAY.INIT_TRENDS()

        If GLOBALRX.ic_Dword_count > 0 Then

            ' The array and count read at startup go to the model first; the stored unit choice
            ' from PROCINI.UNITS_INI is applied afterwards.
            SET_IC_DATA(GLOBALRX.game_data(0), GLOBALRX.ic_Dword_count) 'set the program with info
            UNITSMDI.SET_UNITS(PROCINI.UNITS_INI)

        End If

        ' Parameter 2 holds RAN_ALLOW; restore reads it back with GETPAR(2) after loading a file.
        SETPAR(2, GLOBALRX.RAN_ALLOW)
        ' SETPAR 3 sets the Random flag (1 on, 0 off)
        SETPAR(3, GLOBALRX.RANDOM_SET)

        ' Calls SETMAL with 0 for ids 1 through 100, the same call the repair handlers use for
        ' single ids such as 71, 72 and 73.
        For intJ = 0 To 99
            SETMAL(intJ + 1, 0)
        Next intJ

        ' Restore makes the same ALARST(20, 1) call after loading a file.
        ALARST(20, 1)

        ' A closed form is disposed and cannot be shown again, so a new ALARMS form is made when
        ' the old one is missing or disposed.
        If CBStatic.ALARMS Is Nothing Then
            CBStatic.ALARMS = New ALARMS
        ElseIf CBStatic.ALARMS.IsDisposed Then
            CBStatic.ALARMS = New ALARMS()
        End If
        CBStatic.ALARMS.WindowState = FormWindowState.Minimized
        VB6.ShowForm(CBStatic.ALARMS, VB6.FormShowConstants.Modeless)


        'invoke cooldown timers 0 - 17 at 0 sec delay
        For intJ = 0 To 17

            ' Sets cost timers 0 to 17 to 0. Slots 0 and 2 are then set again with the off-line
            ' power, so these two calls must come after the loop.
            COSTST(0.0, intJ)

        Next intJ
        'start hull closure timers - 0 sec
        COSTST(sngOffPwr, 0)
        ' With the forced 45000 above, both slot 0 and slot 2 receive 45000.
        COSTST(sngOffPwr, 2)
        ' TRIPIT cardinals  1-5 start at 10:00 seconds
        'sets turbine load set to trip and daily load xeon threshold crossing flag

        XEONOF(-1) 'start with xeonon

        ' STTIMS gets 0 for ids 1 to 3 and 1 for id 4.
        For intJ = 1 To 3

            STTIMS(0, intJ)

        Next intJ

        STTIMS(1, 4)
        ' INITIALIZES GRAPHING PACKAGE
        GET_HELP_DIR()

        ' Trends open last. Exit Sub keeps a successful start from falling into the error label.
        trend_up()

        Exit Sub

' Reached only through the GoTo statements when the data file is missing, rejected by
' CONFIRM_FILE, or has the wrong length.
data_exc_pt_lbl:
        malfp = "ERROR !" & brk
        malfp = malfp & "Initial data file " & strFileName & " not found or invalid format" & brk & brk
        malfp = malfp & "Check Directory - ' Files\ic_data '." & brk & brk
        malfp = malfp & "Program will now terminate !"
        MsgBox(malfp, MsgBoxStyle.Information, "Initialization Error Message")
        ' A value of 1 makes FormClosing skip the confirmation. FormClosed relaunches only for
        ' values above 1, so this path does not start ICSELECT.
        GLOBALRX.ALL_OVER_NOW = 1
        Me.Close()


    End Sub
    ''' <summary>
    ''' Runs on every resize of the main window, and once directly from Load.
    ''' </summary>
    Private Sub MainForm_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize

        ' Resize can fire before the window handle exists, and LayoutMdi and showing the board
        ' need one, so those early calls do nothing.
        If Not Me.IsHandleCreated Then Exit Sub
        LayoutMdi(MdiLayout.ArrangeIcons)

        ' The first call creates and shows the board; later calls only restore and re-center it.
        ' The centering is done in twips and converted back: a 1600-pixel main window and a
        ' 1000-pixel board give Left = 300 pixels.
        If CBStatic Is Nothing Then

            CBStatic = New controlboard
            VB6.ShowForm(CBStatic, VB6.FormShowConstants.Modeless)
            CBStatic.WindowState = FormWindowState.Normal
            CBStatic.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Me.Width) - VB6.PixelsToTwipsX(CBStatic.Width)) / 2)
            CBStatic.Top = 0

        Else

            CBStatic.WindowState = FormWindowState.Normal
            CBStatic.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Me.Width) - VB6.PixelsToTwipsX(CBStatic.Width)) / 2)
            CBStatic.Top = 0

        End If

    End Sub
    Private Sub MDIForm_DragOver(ByRef Source As System.Windows.Forms.Control, ByRef X As Single, ByRef Y As Single, ByRef State As Short)
        CBStatic.Label1.Visible = False 'DVB-3579
    End Sub
    ''' <summary>
    ''' With ALL_OVER_NOW above 0 the close goes ahead without a question; otherwise the user is
    ''' asked.
    ''' </summary>
    Public Sub MainForm_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If GLOBALRX.ALL_OVER_NOW > 0 Then 'close it really really nice

            eventArgs.Cancel = False

        Else 'ask the question

            ' Mode 1 selects the "Terminate the Chernobyl Simulation" wording. Cancel is passed
            ' ByRef, so a No answer in form_QueryUnload sets Cancel to True and stops the close.
            form_QueryUnload(eventArgs.Cancel, 1)

        End If

        ' The alarm volume is saved before the outcome is checked. If the close is cancelled, the
        ' board is shown again, and a volume above 0 is set to 1.
        GLOBALRX.SAVE_VOL = GLOBALRX.ALARM_VOL

        If eventArgs.Cancel = True Then

            VB6.ShowForm(CBStatic, VB6.FormShowConstants.Modeless)

            If GLOBALRX.SAVE_VOL > 0 Then

                GLOBALRX.ALARM_VOL = 1

            End If

        End If

    End Sub
    ''' <summary>
    ''' Runs after the close can no longer be cancelled. It relaunches the selector when
    ''' ALL_OVER_NOW is above 1, then unloads every other form.
    ''' </summary>
    Private Sub MainForm_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Static SAVE_VOL As Short
        Dim ICfileName As String

        SAVE_VOL = GLOBALRX.ALARM_VOL

        If GLOBALRX.ALL_OVER_NOW > 0 Then

            If GLOBALRX.ALL_OVER_NOW > 1 Then 'Do shell

                ' Builds RUNTIME_DRIVE\RUNTIME_PATH\ICSELECT.exe and appends the current command
                ' line, so the selector gets the same client switches, such as /2.
                ICfileName = RUNTIME_DRIVE & "\" & GLOBALRX.RUNTIME_PATH 'DVB-3975
                ICfileName = ICfileName & "\ICSELECT.exe " & VB.Command ' DVB-3995 return cmd line to init file load
                WinExec(ICfileName, SW_SHOWNORMAL)

            End If

        End If

        UNLOAD_ALL_FORMS()

        '--------------------------------------------------------+
        'EOF
        '--------------------------------------------------------+

    End Sub

    ''' <summary>
    ''' Each repair handler follows the same pattern: SETMAL with an id and 0, here 72, and a
    ''' negative return means the budget could not cover the repair, which shows the memo.
    ''' </summary>
    Private Sub air_eject_it_Click()
        Dim iRetVal As Short
        Dim malfp As Object

        Dim brk As String = vbCrLf


        iRetVal = SETMAL(72, 0)
        If iRetVal < 0 Then

            malfp = "Comrade, have you checked the budget lately ?"
            malfp = malfp & brk & "You do not have enough money in the budget"
            malfp = malfp & brk & " to repair a Steam Air Ejector."

            MsgBox(malfp, MsgBoxStyle.Information, "Budget Office Memo")

        End If

    End Sub
    Public Sub Alarm_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles alarm_it.Click

        alarm_up()

    End Sub
    ''' <summary>
    ''' After the MDI layout the board is sized to its picture width and to the picture height plus
    ''' 100 twips (about 7 pixels at 96 DPI), then centered at the top. The cascade and tile items
    ''' repeat these steps.
    ''' </summary>
    Public Sub arrange_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles arrange_it.Click

        LayoutMdi(MdiLayout.ArrangeIcons)
        CBStatic.Width = CBStatic.Picture1.Width
        CBStatic.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CBStatic.Picture1.Height) + 100)
        CBStatic.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Me.Width) - VB6.PixelsToTwipsX(CBStatic.Width)) / 2)
        CBStatic.Top = 0

    End Sub
    ''' <summary>
    ''' Opens a new budget_change window on every call; no reference is kept.
    ''' </summary>
    Private Sub bud_c_it_Click()
        Dim budget_form As budget_change
        budget_form = New budget_change
        VB6.ShowForm(budget_form, VB6.FormShowConstants.Modeless)

    End Sub
    Public Sub cascade_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cascade_it.Click

        LayoutMdi(MdiLayout.Cascade)
        CBStatic.Width = CBStatic.Picture1.Width
        CBStatic.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CBStatic.Picture1.Height) + 100)
        CBStatic.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Me.Width) - VB6.PixelsToTwipsX(CBStatic.Width)) / 2)
        CBStatic.Top = 0

    End Sub
    Private Sub cndsr_it_Click()

        cndsr_up()

    End Sub
    Private Sub cond_l_it_Click()
        Dim iRetVal As Short
        Dim malfp As Object
        Dim brk As Object

        ' Calls SETMAL for id 71; a negative return means not enough budget.
        iRetVal = SETMAL(71, 0)
        If iRetVal < 0 Then

            malfp = "Comrade, have you checked the budget lately ?"
            malfp = malfp & brk & "You do not have enough money in the budget"
            malfp = malfp & brk & "to repair the Condenser Tubes at this time."

            MsgBox(malfp, MsgBoxStyle.Information, "Budget Office Memo")

        End If
    End Sub
    ''' <summary>
    ''' Chooses the window from the current control menu id and the item index. Menu 0 index 1 opens
    ''' rods and index 2 opens reactor control; menu 1 index 1 opens bypass; menu 2 index 2 opens
    ''' drain control and index 3 calls Feed_h_up. Other combinations, including menus 4 and 5, open
    ''' nothing.
    ''' </summary>
    Private Sub controls_m_Click(ByRef index As Short)
        Dim rod_form As REACT_ROD
        Dim ctrl_form As RX_CONTROL
        Dim bypass_form As bypass_0
        Dim d_drain_form As Drain_ctrl

        Select Case GLOBALRX.control_menu_id

            Case 0

                If index = 1 Then

                    rod_form = New REACT_ROD
                    VB6.ShowForm(rod_form, VB6.FormShowConstants.Modeless)
                    rod_form.WindowState = FormWindowState.Normal

                ElseIf index = 2 Then

                    ctrl_form = New RX_CONTROL
                    VB6.ShowForm(ctrl_form, VB6.FormShowConstants.Modeless)
                    ctrl_form.WindowState = FormWindowState.Normal

                End If

            Case 1

                If index = 1 Then

                    bypass_form = New bypass_0
                    VB6.ShowForm(bypass_form, VB6.FormShowConstants.Modeless)
                    bypass_form.WindowState = FormWindowState.Normal

                End If

            Case 2

                If index = 2 Then

                    d_drain_form = New Drain_ctrl
                    VB6.ShowForm(d_drain_form, VB6.FormShowConstants.Modeless)
                    d_drain_form.WindowState = FormWindowState.Normal

                ElseIf index = 3 Then

                    Feed_h_up()

                End If

            Case 4


            Case 5


        End Select

    End Sub
    ''' <summary>
    ''' Same dispatch for the second item group. Menu 0 index 0 or 1 opens the two main circulation
    ''' pump windows, menu 1 index 0 turbine control, and menu 2 index 0 feed pumps. Menu 4 opens
    ''' the level window for index 0 and the pressure window for any other index.
    ''' </summary>
    Private Sub controls_m1_Click(ByRef index As Short)
        Dim cp1_form As maincp1
        Dim cp2_form As maincp2
        Dim ts_form As turbine_s_ctrl
        Dim fp_form As feed_pmp
        Dim deaer_L_form As deaer_L_CTRL
        Dim deaer_P_form As deaer_P_CTRL

        Select Case GLOBALRX.control_menu_id

            Case 0

                If index = 0 Then

                    cp1_form = New maincp1
                    VB6.ShowForm(cp1_form, VB6.FormShowConstants.Modeless)
                    cp1_form.WindowState = FormWindowState.Normal

                ElseIf index = 1 Then

                    cp2_form = New maincp2
                    VB6.ShowForm(cp2_form, VB6.FormShowConstants.Modeless)
                    cp2_form.WindowState = FormWindowState.Normal

                End If

            Case 1

                If index = 0 Then

                    ts_form = New turbine_s_ctrl
                    VB6.ShowForm(ts_form, VB6.FormShowConstants.Modeless)
                    ts_form.WindowState = FormWindowState.Normal

                End If

            Case 2

                If index = 0 Then

                    fp_form = New feed_pmp
                    VB6.ShowForm(fp_form, VB6.FormShowConstants.Modeless)
                    fp_form.WindowState = FormWindowState.Normal

                End If

            Case 4

                If index = 0 Then

                    deaer_L_form = New deaer_L_CTRL
                    VB6.ShowForm(deaer_L_form, VB6.FormShowConstants.Modeless)
                    deaer_L_form.WindowState = FormWindowState.Normal

                Else

                    deaer_P_form = New deaer_P_CTRL
                    VB6.ShowForm(deaer_P_form, VB6.FormShowConstants.Modeless)
                    deaer_P_form.WindowState = FormWindowState.Normal

                End If

        End Select


    End Sub
    Public Sub core_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles core_it.Click

        reactor_up()

    End Sub
    Public Sub DA_f_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DA_f_it.Click

        deaer_up()

    End Sub
    Private Sub daer_it_Click()

        deaer_up()

    End Sub
    Private Sub Deisel_it_Click()
        Dim iRetVal As Short
        Dim malfp As Object
        Dim brk As String = vbCrLf

        ' Calls SETMAL for id 73; Diesel_it_Click makes the same call and shows the same memo.
        iRetVal = SETMAL(73, 0)
        If iRetVal < 0 Then

            malfp = "Comrade, have you checked the budget lately ?"
            malfp = malfp & brk & "You do not have enough money in the budget"
            malfp = malfp & brk & " to repair the Diesel ECC Pump."

            MsgBox(malfp, MsgBoxStyle.Information, "Budget Office Memo")

        End If
    End Sub
    ''' <summary>
    ''' Re-creates the diagnostics window if it was never made or has been closed, then shows it at
    ''' a fixed 543 by 258 size.
    ''' </summary>
    Public Sub diag_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles diag_it.Click

        If CBStatic.diagnostics Is Nothing Then

            CBStatic.diagnostics = New diagnostics

        ElseIf CBStatic.diagnostics.IsDisposed Then

            CBStatic.diagnostics = New diagnostics

        End If

        VB6.ShowForm(CBStatic.diagnostics, VB6.FormShowConstants.Modeless)
        CBStatic.diagnostics.WindowState = FormWindowState.Normal 'DVB-3566
        CBStatic.diagnostics.Size = New System.Drawing.Size(543, 258) 'DVB-3566

    End Sub
    Private Sub Diesel_it_Click()
        Dim iRetVal As Short
        Dim malfp As Object
        Dim brk As String = vbCrLf
        iRetVal = SETMAL(73, 0)
        If iRetVal < 0 Then

            malfp = "Comrade, have you checked the budget lately ?"
            malfp = malfp & brk & "You do not have enough money in the budget"
            malfp = malfp & brk & " to repair the Diesel ECC Pump."

            MsgBox(malfp, MsgBoxStyle.Information, "Budget Office Memo")

        End If
    End Sub
    Private Sub display_b_it_Click()

        display_budget_screen()

    End Sub
    Public Sub Drum_f_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Drum_f_it.Click

        feed_up()

    End Sub
    Private Sub feed_it_Click()

        feed_up()

    End Sub
    Public Sub FH_f_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FH_f_it.Click

        Feed_h_up()

    End Sub
    ''' <summary>
    ''' Cancel is only ever set to True here, never cleared, so the caller's value stays in place
    ''' when the user answers Yes.
    ''' </summary>
    Private Sub form_QueryUnload(ByRef Cancel As Short, ByRef UnloadMode As Short)
        Dim malfp As Object

        ' Any UnloadMode above 0 asks about ending the simulation; 0 or below asks about closing
        ' the form.
        If UnloadMode > 0 Then

            malfp = "Do you really want to Terminate the Chernobyl Simulation?"

        Else

            malfp = "Do you really want to close the form?"

        End If

        If MsgBox(malfp, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Application Terminated by User") = MsgBoxResult.No Then Cancel = True


    End Sub
    Private Sub fuel_clean_it_Click()
        Dim iRetVal As Short
        Dim malfp As Object

        Dim brk As String = vbCrLf

        Dim VALU As Single = 0.0

        ' HEPAST is called with item 5 first; item 6 is tried only if that call did not return a
        ' negative value.
        iRetVal = HEPAST(VALU, 5)

        If iRetVal >= 0 Then

            ' Reset to 0.0 so the second call starts from the same value as the first.
            VALU = 0.0
            iRetVal = HEPAST(VALU, 6)

        End If

        ' A negative result from either call shows one memo; the message does not say which item
        ' failed.
        If iRetVal < 0 Then

            malfp = "Comrade, have you checked the budget lately ?"
            malfp = malfp & brk & "You do not have enough money in the budget"
            malfp = malfp & brk & "to clean up all the dropped fuel in core."

            MsgBox(malfp, MsgBoxStyle.Information, "Budget Office Memo")


        End If
    End Sub
    ''' <summary>
    ''' Repairs at most one ruptured channel per call: the first positive entry in the 5 by 5 seal
    ''' table, scanned row by row.
    ''' </summary>
    Private Sub Ful_ch_it_Click()

        ' Static, so the table keeps its last contents between calls. Bounds 4, 4 give 25 Single
        ' entries, indexed (k, i).
        Static ecc_seals(4, 4) As Single

        Dim i As Short
        Dim iRetVal As Short
        Dim malfp As Object
        Dim brk As String
        Dim k As Short
        Dim VALU As Single

        brk = vbCrLf

        ' GETECC with 2, -1, -1 receives the first table element and fills the table from the
        ' model.
        GETECC(2, -1, -1, ecc_seals(0, 0))

        For k = 0 To 4

            For i = 0 To 4

                ' If only entry (1, 3) is positive, the scan reaches k = 1, i = 3 and calls
                ' SETECC(0, 1, 1, 3).
                If ecc_seals(k, i) > 0 Then

                    VALU = 0.0
                    iRetVal = SETECC(VALU, 1, k, i)

                    If iRetVal < 0 Then

                        malfp = "Comrade, have you checked the budget lately ?"
                        malfp = malfp & brk & "You do not have enough money in the budget"
                        malfp = malfp & brk & "to replace a Ruptured Fuel Channel."

                        MsgBox(malfp, MsgBoxStyle.Information, "Budget Office Memo")

                    End If

                    ' Exits after the first positive entry whether or not the budget allowed the
                    ' repair, so further channels need further clicks.
                    Exit Sub

                End If

            Next i

        Next k

        ' With no positive entry, SETECC is called for position 0, 0; the memo wording then covers
        ' both inspecting and replacing.
        VALU = 0.0
        iRetVal = SETECC(VALU, 1, 0, 0)

        If iRetVal < 0 Then

            malfp = "Comrade, have you checked the budget lately ?"
            malfp = malfp & brk & "You do not have enough money in the budget"
            malfp = malfp & brk & "to inspect or replace Ruptured Fuel Channels."

            MsgBox(malfp, MsgBoxStyle.Information, "Budget Office Memo")


        End If
    End Sub
    ''' <summary>
    ''' Menu index 0 opens the about window. Any higher index starts the help viewer with a lesson
    ''' number taken from Lessonstart.
    ''' </summary>
    Public Sub Help_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help_it.Click

        Dim help_index As Short
        Dim help_numb As Short

        help_index = help_it.GetIndex(eventSender)

        If help_index > 0 Then

            ' For index 3, help_numb is 2; if Lessonstart(2) is 7 the command ends in
            ' "display_pcx.exe /CH007/". Only help_numb 10 uses the "/A1" prefix instead of "/CH".
            help_numb = help_index - 1

            CBStatic.Cursor = System.Windows.Forms.Cursors.WaitCursor

            stop_alarm_sound()

            Dim sCmd As String
            If help_numb <> 10 Then
                sCmd = RUNTIME_DRIVE & "\" & RUNTIME_PATH & "\" & "display_pcx.exe /C" & "H" & VB6.Format(Lessonstart(help_numb), "000") & "/"
            Else
                sCmd = RUNTIME_DRIVE & "\" & RUNTIME_PATH & "\" & "display_pcx.exe /A1" & VB6.Format(Lessonstart(help_numb), "000") & "/"
            End If

            ' If Shell raises an error, control jumps to invalid_help_exe, which only resets the
            ' board cursor.
            On Error GoTo invalid_help_exe

            ' With Wait False, Shell returns the process id of the viewer, and that id is passed
            ' to OpenProcess.
            superlnk_hndl = Shell(sCmd, AppWinStyle.NormalFocus, False)

            On Error GoTo 0

            If superlnk_hndl Then

                ' Opens the viewer process with SYNCHRONIZE only; the handle is kept in
                ' superlnk_PROC.
                superlnk_PROC = OpenProcess(SYNCHRONIZE, 0, superlnk_hndl)

                If superlnk_PROC Then

                    ' With a process handle in hand, the help timer is paused and the main and
                    ' alarm windows are minimized and disabled. Nothing in this method turns them
                    ' back on.
                    PAUSE_HELP_TIMER = True
                    help_it_active(0)
                    MAIN_STATE = Me.WindowState
                    Me.WindowState = FormWindowState.Minimized
                    Me.Enabled = False
                    CBStatic.ALARMS.WindowState = FormWindowState.Minimized
                    CBStatic.ALARMS.Enabled = False
                Else
                End If

            Else

                ' A zero process id puts the cursor and window state back and brings the windows
                ' to the front.
                CBStatic.Cursor = System.Windows.Forms.Cursors.Default
                Me.Enabled = True
                CBStatic.ALARMS.Enabled = True
                all_ontop_again()

            End If

        Else


            ' Re-creates the about window if needed and shows it at a fixed 397 by 348 size in
            ' front of the others.
            If CBStatic.about Is Nothing Then

                CBStatic.about = New about

            ElseIf CBStatic.about.IsDisposed Then

                CBStatic.about = New about

            End If

            VB6.ShowForm(CBStatic.about, VB6.FormShowConstants.Modeless)
            CBStatic.about.WindowState = FormWindowState.Normal
            CBStatic.about.Size = New System.Drawing.Size(397, 348)
            CBStatic.about.BringToFront()

        End If

        Exit Sub

invalid_help_exe:
        CBStatic.Cursor = System.Windows.Forms.Cursors.Default

    End Sub
    Private Sub HEPA_it_1_Click()

        Dim iRetVal As Short
        Dim malfp As Object

        Dim brk As String = vbCrLf

        Dim VALU As Single = 0.0

        ' Calls HEPAST for item 2 with value 0; a negative return shows the budget memo.
        iRetVal = HEPAST(VALU, 2)

        If iRetVal < 0 Then

            malfp = "Comrade, have you checked the budget lately ?"
            malfp = malfp & brk & "You do not have enough money in the budget"
            malfp = malfp & brk & "to replace a HEPA Filter at this time."

            MsgBox(malfp, MsgBoxStyle.Information, "Budget Office Memo")

        End If


    End Sub
    Private Sub HEPA_it_2_Click()

    End Sub
    Private Sub Hepa_it_Click()

    End Sub
    Public Sub major_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles major_it.Click

        PROCMDI.major_sum_up()

    End Sub
    Public Sub over_v_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles over_v_it.Click

        scemat_up()

    End Sub
    Private Sub reactor_it_Click()

        reactor_up()

    End Sub
    Public Sub restore_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles restore_it.Click

        rest_f()

    End Sub
    Private Sub Rupt_it_Click()
        Dim iRetVal As Short
        Dim malfp As Object

        Dim brk As String = vbCrLf

        Dim VALU As Single = 0.0
        ' SETCND with 0 for item 6; the heat exchanger handlers use items 7 and 8. A negative
        ' return means not enough budget.
        iRetVal = SETCND(VALU, 6)

        If iRetVal < 0 Then

            malfp = "Comrade, have you checked the budget lately ?"
            malfp = malfp & brk & "You do not have enough money in the budget"
            malfp = malfp & brk & " to replace a Condenser Rupture Disk."

            MsgBox(malfp, MsgBoxStyle.Information, "Budget Office Memo")

        End If
    End Sub
    Public Sub save_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles save_it.Click

        save_f()

    End Sub
    Private Sub SD_hx_it_1_Click()
        Dim iRetVal As Short
        Dim malfp As Object

        Dim brk As String = vbCrLf
        Dim VALU As Single = 0.0
        iRetVal = SETCND(VALU, 7)

        If iRetVal < 0 Then

            malfp = "Comrade, have you checked the budget lately ?"
            malfp = malfp & brk & "You do not have enough money in the budget"
            malfp = malfp & brk & "to replace a Heat Exchanger."

            MsgBox(malfp, MsgBoxStyle.Information, "Budget Office Memo")

        End If
    End Sub
    Private Sub SD_hx_it_2_Click()

        Dim iRetVal As Short
        Dim malfp As Object

        Dim brk As String = vbCrLf

        Dim VALU As Single = 0.0
        iRetVal = SETCND(VALU, 8)

        If iRetVal < 0 Then

            malfp = "Comrade, have you checked the budget lately ?"
            malfp = malfp & brk & "You do not have enough money in the budget"
            malfp = malfp & brk & "to replace a Heat Exchanger."

            MsgBox(malfp, MsgBoxStyle.Information, "Budget Office Memo")

        End If
    End Sub
    ''' <summary>
    ''' When the selector is not loaded it is shown at 235 by 463 at (300, 300). When loaded and
    ''' minimized it is closed and replaced by a fresh one at the same size and place. When loaded
    ''' and not minimized, nothing happens.
    ''' </summary>
    Public Sub select_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles select_it.Click

        If CBStatic.trend_select Is Nothing Then

            CBStatic.trend_select = New trend_select

        ElseIf CBStatic.trend_select.IsDisposed Then

            CBStatic.trend_select = New trend_select

        End If
        If Not GLOBALRX.TREND_SELECT_LOADED Then

            VB6.ShowForm(CBStatic.trend_select, VB6.FormShowConstants.Modeless)
            CBStatic.trend_select.WindowState = FormWindowState.Normal
            CBStatic.trend_select.Size = New System.Drawing.Size(235, 463)
            CBStatic.trend_select.Location = New System.Drawing.Point(300, 300)

        Else

            If CBStatic.trend_select.WindowState = FormWindowState.Minimized Then 'is minimized, be restored 'DVB-3709
                CBStatic.trend_select.Close()
                CBStatic.trend_select = New trend_select
                VB6.ShowForm(CBStatic.trend_select, VB6.FormShowConstants.Modeless)
                CBStatic.trend_select.WindowState = FormWindowState.Normal
                CBStatic.trend_select.Size = New System.Drawing.Size(235, 463)
                CBStatic.trend_select.Location = New System.Drawing.Point(300, 300)

            End If

        End If

    End Sub
    ''' <summary>
    ''' Same board sizing and centering as arrange_it_Click, after a horizontal tile.
    ''' </summary>
    Public Sub tile_h_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tile_h_it.Click

        LayoutMdi(MdiLayout.TileHorizontal)
        CBStatic.Width = CBStatic.Picture1.Width
        CBStatic.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CBStatic.Picture1.Height) + 100)
        CBStatic.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Me.Width) - VB6.PixelsToTwipsX(CBStatic.Width)) / 2)
        CBStatic.Top = 0

    End Sub
    ''' <summary>
    ''' Same board sizing and centering as arrange_it_Click, after a vertical tile.
    ''' </summary>
    Public Sub tile_v_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tile_v_it.Click

        LayoutMdi(MdiLayout.TileVertical)
        CBStatic.Width = CBStatic.Picture1.Width
        CBStatic.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(CBStatic.Picture1.Height) + 100)
        CBStatic.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Me.Width) - VB6.PixelsToTwipsX(CBStatic.Width)) / 2)
        CBStatic.Top = 0

    End Sub
    Public Sub trend_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles trend_it.Click

        trend_up()

    End Sub
    Public Sub turbine_f_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles turbine_f_it.Click

        turbine_up()

    End Sub
    Private Sub turbine_it_Click()

        turbine_up()

    End Sub

    ''' <summary>
    ''' Closes every open form except those of the main window, control board and timer window
    ''' types. Any form of one of those three types is kept as well.
    ''' </summary>
    Private Sub CloseAllPopupsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllPopupsToolStripMenuItem.Click

        Dim FormsToClose(-1) As Form
        For Each form As Form In My.Application.OpenForms
            If Not form.GetType.Equals(Me.GetType) And _
               Not form.GetType.Equals(CBStatic.GetType) And _
               Not form.GetType.Equals(model_timer.GetType) Then
                ' Each ReDim adds two slots, so the array holds empty entries between the stored
                ' forms; the second loop skips them.
                ReDim Preserve FormsToClose(FormsToClose.Length + 1)
                FormsToClose(FormsToClose.Length - 1) = form
            End If
        Next

        ' Forms are closed in a separate pass because closing one changes OpenForms, and changing
        ' it while it is enumerated throws.
        For i As Integer = 0 To FormsToClose.Length - 1
            If FormsToClose(i) Is Nothing Then
                Continue For
            ElseIf FormsToClose(i).IsDisposed = True Then 'DVB-4286
                Continue For
            Else
                FormsToClose(i).Close()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Shows the board's SDISPLAY trend window, re-creating it if it is missing or was closed.
    ''' </summary>
    Friend Sub SoonerStyleTrendsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoonerStyleTrendsToolStripMenuItem.Click

        If CBStatic.STrends Is Nothing Then
            CBStatic.STrends = New SDISPLAY
        ElseIf CBStatic.STrends.IsDisposed Then
            CBStatic.STrends = New SDISPLAY
        End If

        CBStatic.STrends.Show()
        CBStatic.STrends.WindowState = FormWindowState.Normal


    End Sub

    ''' <summary>
    ''' Loads a saved game file chosen by the user into the model. It closes the trend windows first
    ''' and reopens trends after a successful load.
    ''' </summary>
    Private Sub restore_it_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles restore_it_new.Click
        Dim restore_dlg As New OpenFileDialog
        If restore_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim ICfile As String
            Dim intFileHnd As Integer
            Dim lngDataCount As Integer
            Dim intrtrn_2 As Integer
            Dim lngI As Integer
            Dim malfp As Object 'initial data info


            ' The plot state is taken before the trend windows close, so the error path knows
            ' whether trends were on.
            Dim tr_STATE As Short = GETPLT()

            If Me.model_timer.blnDoSoonerstyleTrends = True Then
                STrends.Close()
                If GLOBALRX.trendsv_loaded Then TrendsStatic.Close()
            Else
                If GLOBALRX.trendsv_loaded Then TrendsStatic.Close()
            End If

            Dim brk As String = vbCrLf

            ICfile = restore_dlg.FileName
            'turns out the first byte is the DDE link problem fixer
            'the input is multiplied by 1000000 then rounded
            'then divided by 1000000 giving up to 6 digits right to deci

            intrtrn_2 = CONFIRM_FILE(ICfile, 2)

            ' If CONFIRM_FILE does not return 1, or the length check fails, the method exits
            ' without a message and with the trend windows still closed.
            If intrtrn_2 = 1 Then

                lngDataCount = GET_DATA_CNT(4)

                ' Errors are handled from here on, which covers the file reads, SET_IC_DATA and
                ' the display refresh.
                On Error GoTo bad_save_exit

                ' The same length rule as startup: GET_DATA_CNT(4) times 4 bytes, for example 1000
                ' values and 4000 bytes.
                If FileLen(ICfile) = (lngDataCount * 4) Then

                    intFileHnd = FreeFile()
                    FileOpen(intFileHnd, ICfile, OpenMode.Binary)
                    FileGet(intFileHnd, GLOBALRX.game_data(0), 1)


                    For lngI = 1 To lngDataCount

                        If Not EOF(intFileHnd) Then

                            FileGet(intFileHnd, GLOBALRX.game_data(lngI))

                        End If
                    Next lngI

                    FileClose()

                    ' The model takes the new data before the units, parameters and trends are
                    ' refreshed from it.
                    SET_IC_DATA(GLOBALRX.game_data(0), lngDataCount)
                    ' Adds the file name after the last backslash to the title: "C:\runs\day2.ICD"
                    ' gives "<day2.ICD>". A name without a backslash gives LastIndexOf -1, so the
                    ' whole name is used.
                    GLOBALRX.Window_title = "Chernobyl RBMK Reactor Unit 3 <" & restore_dlg.FileName.Substring(restore_dlg.FileName.LastIndexOf("\"c) + 1) & ">"
                    UNITSMDI.INIT_UNITS()

                    ' The client number and random allowance are read back from parameters 1 and 2
                    ' of the loaded data, so the file's settings replace the command-line client.
                    GLOBALRX.Who_r_you = PROCMDI.GETPAR(1) 'DVB-3822
                    GLOBALRX.RAN_ALLOW = PROCMDI.GETPAR(2) 'DVB-3822

                    DISPLAY.do_model_timer_menu(GLOBALRX.RANDOM_SET, GLOBALRX.DISABLE_AVI_PLAYBACK)

                    ' On success the trends are reopened whatever the plot state was; tr_STATE is
                    ' used only on the error path.
                    DISPLAY.DISPLAY_TRENDSV(0)

                    PROCMDI.ALARST(20, 1)
                    PROCMDI.ack_alarms() 'DVB-4116

                End If
            End If

            Exit Sub

' Shows the failing file name; trends are redisplayed only if plotting was on before the restore
' began.
bad_save_exit:

            malfp = "ERROR restoring game file " & ICfile & brk
            malfp = malfp & "Choose OK to continue."

            MsgBox(malfp, MsgBoxStyle.Information, "File Message")

            If tr_STATE Then

                DISPLAY.DISPLAY_TRENDSV(0)

            End If

        Else
        End If
    End Sub

    ''' <summary>
    ''' Writes the model's current data to a file chosen by the user, in the format that startup and
    ''' restore read.
    ''' </summary>
    Private Sub save_it_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_it_new.Click

        Dim save_dlg As New SaveFileDialog


        If save_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim ICfile As String
            Dim intFileHnd As Integer
            Dim lngDataCount As Integer
            Dim intrtrn As Short
            Dim lngI As Integer
            Dim arrFileExt As List(Of String)
            Dim malfp As Object 'initial data info


            Dim tr_STATE As Short = GETPLT()

            If Me.model_timer.blnDoSoonerstyleTrends = True Then
                STrends.Close()
                If GLOBALRX.trendsv_loaded Then TrendsStatic.Close()
            Else
                If GLOBALRX.trendsv_loaded Then TrendsStatic.Close()
            End If

            Dim brk As String = vbCrLf

            ICfile = save_dlg.FileName
            'turns out the first byte is the DDE link problem fixer
            'the input is multiplied by 1000000 then rounded
            'then divided by 1000000 giving up to 6 digits right to deci


            arrFileExt = New List(Of String)(ICfile.ToUpper.Split("."c))
            ' The upper-cased name is split on dots and ".ICD" is added unless some part equals
            ' "ICD". "run1" becomes "run1.ICD", while "run1.icd" and "icd.backup" stay as they
            ' are.
            If Not arrFileExt.Contains("ICD") Then
                ICfile += ".ICD"
            End If

            ' Mode 1 is the save check; any return other than 1 exits without writing anything or
            ' showing a message.
            intrtrn = CONFIRM_FILE(ICfile, 1)

            If intrtrn = 1 Then

                lngDataCount = GET_DATA_CNT(4)
                ' Fills game_data from the model just before writing, so the file holds the state
                ' at the moment of the save.
                RET_IC_DATA(GLOBALRX.game_data(0), lngDataCount)

                On Error GoTo bad_save_exit

                intFileHnd = FreeFile()
                FileOpen(intFileHnd, ICfile, OpenMode.Binary)
                ' Position 1 starts writing at the first byte, and the FilePut calls that follow
                ' continue from there.
                FilePut(intFileHnd, GLOBALRX.game_data(0), 1)

                ' Index 0 was written above, so this loop brings the total to lngDataCount
                ' values. With 1000 values the file is 4000 bytes, the exact length that restore
                ' and startup demand.
                For lngI = 1 To lngDataCount - 1

                    FilePut(intFileHnd, GLOBALRX.game_data(lngI))

                Next lngI

                FileClose()

                Dim test As Integer = FileLen(ICfile)

                ' The title uses the name from the dialog, so a ".ICD" added above does not appear
                ' in it.
                GLOBALRX.Window_title = "Chernobyl RBMK Reactor Unit 3 <" & save_dlg.FileName.Substring(save_dlg.FileName.LastIndexOf("\"c) + 1) & ">"
                ' Trends restart only if plotting was on, with InitTrends(0) in the sooner style
                ' and DISPLAY_TRENDSV(0) otherwise.
                If tr_STATE Then

                    If Me.model_timer.blnDoSoonerstyleTrends Then

                        STrends.InitTrends(0)

                    Else
                        DISPLAY.DISPLAY_TRENDSV(0)
                    End If

                End If
            End If

            Exit Sub

' FileClose releases the file opened before the error; trends are redisplayed only if plotting was
' on before the save.
bad_save_exit:

            FileClose()
            malfp = "ERROR saving game file " & ICfile & brk
            malfp = malfp & "Choose OK to continue."

            MsgBox(malfp, MsgBoxStyle.Information, "File Message")

            If tr_STATE Then

                DISPLAY.DISPLAY_TRENDSV(0)

            End If
        Else
        End If
    End Sub
End Class
