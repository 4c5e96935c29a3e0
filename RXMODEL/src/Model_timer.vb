'MODEL_TIMER.FRM - The form for emulating RX

Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.ComponentModel
''' <summary>
''' Form that drives the simulation held in chrnob_32.dll. Timer1 advances the engine one step per
''' tick. The menus choose the step length, the random mode, the unit system and video playback, and
''' closing the form unloads the library through dll_hndl.
''' </summary>
Friend Class model_timer
    Inherits System.Windows.Forms.Form
    Private SND_file_name As String
    Private FILE_PATH As String
    Private PLOTIT As Short


    ''' <summary>
    ''' Each dimension is declared with an upper bound of 4, so every one of these arrays is 5 by 5,
    ''' indexed 0 to 4.
    ''' </summary>
    Private RODS(4, 4) As Single
    Private PROFIL(4, 4) As Single
    Private FUEL(4, 4) As Single
    Private FULTOT As Single
    Private PROPWR(4, 4) As Single

    ''' <summary>
    ''' The Declare statements bind to Kernel32 and User32 exports. In VB.NET, Integer is 32 bits
    ''' and Short is 16 bits, so each signature fixes the width the native side receives.
    ''' </summary>
    Private Declare Function OpenProcess Lib "Kernel32" (ByVal dw_DACC As Integer, ByVal binherit As Integer, ByVal dwprocessid As Integer) As Integer

    Private Declare Function CloseHandle Lib "Kernel32" (ByVal h_obj As Integer) As Integer

    Private Declare Function WaitForSingleObject Lib "Kernel32" (ByVal hndl As Integer, ByVal msec As Integer) As Integer


    Private Declare Function LoadLibrary Lib "Kernel32" (ByVal lpLibFileName As String) As Integer

    ' 'Inst Handle of DLL
    Private Declare Function GetModuleFileName Lib "Kernel32" Alias "GetModuleFileNameA" (ByVal hModule As Integer, ByVal lpFileName As String, ByVal nSize As Integer) As Integer

    Private Declare Function GetModuleUsage Lib "Kernel32" (ByVal hModule As Short) As Integer
    Private Declare Sub FreeLibrary Lib "Kernel32" (ByVal hLibModule As Short)
    Private Declare Sub FreeModule Lib "Kernel32" (ByVal hModule As Short)

    Private Declare Function GetWindowsDirectory Lib "Kernel32" Alias "GetWindowsDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer

    Private Declare Function GetPrivateProfileInt Lib "Kernel32" Alias "GetPrivateProfileIntA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal nDefault As Integer, ByVal lpFileName As String) As Integer

    Private Declare Function GetPrivateProfileString Lib "Kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    Private Declare Function WritePrivateProfileString Lib "Kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

    Private Declare Function GetModuleHandle Lib "Kernel32" Alias "GetModuleHandleA" (ByVal filename As String) As Integer 'Returns dll instance handle

    Private Declare Function GetTickCount Lib "Kernel32" () As Integer

    Private Declare Function GetFreeSystemResources Lib "User32" (ByVal fuSysResource As Short) As Integer


    ''' <summary>
    ''' Almost every chrnob_32.dll parameter is ByRef, so the native code receives an address. When
    ''' a literal or an expression is passed, VB.NET passes the address of a temporary copy instead.
    ''' </summary>
    Private Declare Function CHKRAN Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short) As Short

    Private Declare Function GETRAN Lib "chrnob_32.dll" () As Short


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

    ''' <summary>
    ''' These parameters are ByRef Object, so the marshaler decides what the native side sees. The
    ''' numeric signatures above do not follow that rule.
    ''' </summary>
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


    Private Declare Sub DOALAR Lib "chrnob_32.dll" ()

    Private Declare Function COSTGT Lib "chrnob_32.dll" (ByRef I As Short) As Single

    Private Declare Sub COSTST Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short)

    Private Declare Sub DOCOST Lib "chrnob_32.dll" (ByRef I As Short)

    Private Declare Sub DOAVIT Lib "chrnob_32.dll" (ByRef I As Short)


    Private Declare Sub STTIMS Lib "chrnob_32.dll" (ByRef I As Short, ByRef id As Short)

    Private Declare Sub GTTIMS Lib "chrnob_32.dll" (ByRef lPARAM As Short)

    Private Declare Sub DOTIMS Lib "chrnob_32.dll" (ByRef X As Single)
    Private Declare Sub SETPAR Lib "chrnob_32.dll" (ByRef I As Short, ByRef iPAR As Short)

    ''' <summary>
    ''' SYNCHRONIZE is the Win32 access right needed to wait on a process handle, as OpenProcess
    ''' followed by WaitForSingleObject would require.
    ''' </summary>
    Private Const SYNCHRONIZE As Integer = &H100000

    ''' <summary>
    ''' An upper bound of 3 gives four elements, indexed 0 to 3.
    ''' </summary>
    Dim TIMES(3) As Short
    ''' <summary>
    ''' Passes 120000 to COSTST with index 0 and then index 2. Both literals reach the ByRef
    ''' parameters as temporary Single and Short copies. No Handles clause is attached, so this runs
    ''' only when called directly.
    ''' </summary>
    Private Sub add_budget_Click()
        COSTST(120000, 0)
        COSTST(120000, 2)
    End Sub
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Minimizes instead of closing, so FormClosed does not fire, the DLL stays loaded, and the
        ' Windows Forms timer keeps ticking.
        Me.WindowState = Windows.Forms.FormWindowState.Minimized
    End Sub

    Private Sub model_timer_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        '##########################################################################################
        '-
        '		Declare Variables
        '-
        '##########################################################################################

        intTemp = 0
        ' Field blnTempFlag2 starts as False and becomes True only here, once the form loads.
        blnTempFlag2 = True
        ' Attaches DO_TRENDSV1 as the worker's DoWork handler, so each RunWorkerAsync in
        ' Timer1_Tick runs it on a thread-pool thread. The handler is added on every Load, and a
        ' second load would run it twice per start.
        AddHandler trendWorker.DoWork, AddressOf DO_TRENDSV1
        '##########################################################################################
        '-
        '		TIME STUFF AND RANDOM NUMBER GENERATION AT MODEL LAUNCH
        '-
        '##########################################################################################

        'TIME2 HOLDS THE LATEST FULL CLOCK CYCLE
        TIME2 = GetTickCount()

        'lay down the basics, base is the full number of cycles that data was kept
        Dim base As Integer
        'assign base to base
        base = Int(TIME2 / 1000) * 1000
        'get the offset values on cycle is between tick counts except at start
        Dim offset As Integer
        ' Keeps only the millisecond part of the tick count. For example, TIME2 = 123456 gives
        ' base 123000 and offset 456. If the count has wrapped negative, Int floors toward minus
        ' infinity, so -1500 gives base -2000 and offset 500. The seed therefore always falls
        ' between 0 and 999.
        offset = TIME2 - base
        'seed the random number generator with it 
        'MUSTNEVER REMARK THIS OUT.
        Randomize(offset)

        '##########################################################################################
        '-
        '		INITIALIZE GLOBAL VARIABLES
        '-
        '##########################################################################################

        time_ratio = 1


        ' MS100 has to run first because it sets Timer1.Interval, yitim and maxiterates before the
        ' label below reads the interval.
        MS100()

        Picture1.Image = Me.Icon.ToBitmap
        ' Replaces the label MS100 just wrote. Str puts a leading space before a positive number,
        ' so this reads "Step Time 100ms".
        Label1.Text = "Step Time" & Str(Timer1.Interval) & "ms"

        '##########################################################################################
        '-
        ' SELECT UNIT SYSTEM FOR BACK END
        '-
        '##########################################################################################

        Call INIT_UNITS()

        '##########################################################################################
        '-
        '	      SOUNDS SECTION
        '-
        '##########################################################################################

        next_snd_index = 1

        ' The path is built from RUNTIME_DRIVE and RUNTIME_PATH, so both must already be set when
        ' the form loads.
        alarm_filename = RUNTIME_DRIVE & "\" & RUNTIME_PATH & "\FILES\WAV\" & "ALARMHORN.MP3"

        ALARM_VOL = 0

        ALARM_SILENCE = 0

        ' random_value holds four entries, indices 0 to 3, filled in ascending order.
        random_value(0) = 1 : random_value(1) = 2 : random_value(2) = 5
        random_value(3) = 10

        RAN_ALLOW = 0

        RANDOM_SET = 0

        ' RANDOM_SET is 0 here, the same mode the m_of_it handler selects. The menu routine
        ' therefore starts in that mode, with the current video setting.
        Call do_model_timer_menu(RANDOM_SET, DISABLE_AVI_PLAYBACK)

        On_top_always(Me, 1)
    End Sub
    ''' <summary>
    ''' The main loop. Each tick steps the engine by yitim seconds and reads the fast values; once every
    ''' maxiterates ticks (one simulated second) it computes the slow values and refreshes the control
    ''' board, the alarms, every open window and the trends. Nothing runs while GETFILE holds
    ''' pause_model_timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' The exit comes before timsho is incremented, so paused time neither steps the engine nor
        ' counts toward the next slow update.
        If pause_model_timer Then Exit Sub
        timsho = timsho + 1
        ' yitim goes ByRef as the step length in seconds. With a custom interval from
        ' tbTempConfirm, yitim keeps its old value. For example, a 50 ms interval after MS100
        ' still steps 0.1 s per tick, so the engine runs twice as fast as wall time.
        REACTRX(yitim)
        GET_FAST_PARMS()
        ' MS100 gives 10 ticks of 0.1 s and MS200 gives 5 ticks of 0.2 s, which is 1.0 s of engine
        ' time either way. The test is "<" rather than "=", so if maxiterates drops below the
        ' current timsho, the slow block still runs on the next tick.
        If timsho < maxiterates Then Exit Sub

        ' CALC_SLOW_PARMS runs before any display routine, so every window below shows values from
        ' the same slow update.
        CALC_SLOW_PARMS()
        disp_background_labels()
        DISP_MAINCP()
        DISP_ALARMS()
        ' Each window is refreshed only when its loaded flag is set, so windows that are not open
        ' cost nothing per update.
        If deaer_lc_loaded Then DISP_DA_L()
        If deaer_pc_loaded Then DISP_DA_P()
        If deaer_0_loaded Then DISP_DEAER_0()
        If diagnostics_loaded Then DISP_DIAGNOSTICS()
        If drain_ctrl_loaded Then DISP_DRAIN_CTRL()
        If HEPA_FLTR_LOADED Then DISP_HEPA()
        If HOTW_LEVEL_CTRL_LOADED Then DISP_HOTW_LEVEL()
        If react_rod_loaded Then DISP_REAC_rod()
        If reactr_0_loaded Then DISP_REACTR_0()
        If rx_control_loaded Then disp_rx_control()
        If scemat_0_loaded Then disp_scemat_0()
        If sd_cooling_loaded Then DISP_SD_COOLING()
        If major_sum_loaded Then disp_summary()
        If turbine_0_loaded Then disp_turb_0()
        If turb_aux_loaded Then disp_turb_aux()
        If turb_sc_loaded Then disp_turb_sc()
        If budget_change_loaded Then disp_budget_change()
        If bypass_0_loaded Then DISP_BYPASS_0()
        If cndsr_0_loaded Then DISP_CNDSR_0()
        If CNDSR_v_loaded Then DISP_CNDSR_v()
        If COND_MAKEUP_LOADED Then DISP_COND_MAKEUP()
        If ecc_control_loaded Then DISP_ECC_CTLR()
        If feed_pmp_loaded Then DISP_FEED_PMP()
        If FEEDhtr_0_loaded Then DISP_FEEDhtr()
        If feedsys_0_loaded Then DISP_FEEDSYS_0()
        ' The IsBusy check prevents a second start while the previous trend pass is still running.
        ' BackgroundWorker throws InvalidOperationException if started while busy, and the missed
        ' update is skipped rather than queued.
        If trendsv_loaded And Not trendWorker.IsBusy Then trendWorker.RunWorkerAsync()
        ' Both trend displays are collected into one array. Either reference may be Nothing, and
        ' AndAlso keeps Visible from being read on Nothing.
        For Each trends As SDISPLAY In New SDISPLAY() {MainForm.STrends, MainForm.CBStatic.STrends}
            If trends IsNot Nothing AndAlso trends.Visible Then trends.InitTrends(0)
        Next
        ' The counter resets only after a full slow update, which starts the next group of
        ' maxiterates ticks.
        timsho = 0
    End Sub

    Private Sub model_timer_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Frees the library loaded under dll_hndl when the form closes. Minimizing through
        ' Command1 does not reach this.
        unload_dll(dll_hndl)

    End Sub

    ''' <summary>
    ''' Selects the 100 ms step: 10 ticks of 0.1 s give one slow update per engine second. The MSSEL
    ''' items are checked by hand because they do not exclude each other automatically.
    ''' </summary>
    Private Sub MS100()


        Timer1.Interval = 100

        ' Interval is an Integer, and "/" does floating division, so 100 / 1000 gives 0.1 rather
        ' than 0.
        yitim = Timer1.Interval / 1000

        maxiterates = 10

        MSSEL(0).Checked = True

        MSSEL(1).Checked = False

        ' Clears the custom-step check so that only one step option shows as selected.
        tbTempConfirm.Checked = False


        '##########################################################################################
        '-
        '		SHOW THE CLOCK (IF GAMETIME)
        '-
        '##########################################################################################


        Picture1.Image = Me.Icon.ToBitmap

        Label1.Text = "Step Time " & Str(Timer1.Interval) & " ms"

        ' TIMEAVG is set to the nominal step length chosen here.
        TIMEAVG = yitim
    End Sub
    ''' <summary>
    ''' Selects the 200 ms step: 5 ticks of 0.2 s, which keeps one slow update per engine second.
    ''' </summary>
    Private Sub MS200()

        Timer1.Interval = 200

        ' 200 / 1000 gives 0.2 s per engine step.
        yitim = Timer1.Interval / 1000

        maxiterates = 5

        MSSEL(1).Checked = True

        MSSEL(0).Checked = False

        tbTempConfirm.Checked = False

        'load on a generic clock
        Picture1.Image = Me.Icon.ToBitmap

        Label1.Text = "Step Time " & Str(Timer1.Interval) & " ms"

        TIMEAVG = yitim
    End Sub
    ''' <summary>
    ''' Selects random mode 3. The four mode handlers share one order: set RANDOM_SET, call SETPAR
    ''' with parameter 2, rebuild the menu, then check exactly one of the four items.
    ''' </summary>
    Public Sub m_fr_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles m_fr_it.Click

        'Set RANDOM_SET = 3
        RANDOM_SET = 3
        'killing existing malfs and any other needed prep

        SETPAR(2, RAN_ALLOW)
        'our thinking is that when we change it the subroutine inits our random malf
        Call do_model_timer_menu(RANDOM_SET, DISABLE_AVI_PLAYBACK)

        ' The four mode items are kept mutually exclusive here rather than by the menu itself.
        m_fr_it.Checked = True
        m_of_it.Checked = False
        m_ra_it.Checked = False
        m_us_it.Checked = False

    End Sub


    ''' <summary>
    ''' Selects random mode 0, the mode the form starts in at Load.
    ''' </summary>
    Public Sub m_of_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles m_of_it.Click
        'SET RANDOM_SET = 0
        RANDOM_SET = 0

        'killing existing malfs and any other needed prep
        SETPAR(2, RAN_ALLOW)
        '##########################################################################################
        '-
        '		IF THERE IS A MALFUNCTION ON THEN, TRIP IT - CLEAR MEMORY FOR NEW MALFUNCTION
        '-
        '##########################################################################################

        Call do_model_timer_menu(RANDOM_SET, DISABLE_AVI_PLAYBACK)

        m_fr_it.Checked = False
        m_of_it.Checked = True
        m_ra_it.Checked = False
        m_us_it.Checked = False

    End Sub


    ''' <summary>
    ''' Selects random mode 1, following the same sequence as the other mode handlers.
    ''' </summary>
    Public Sub m_ra_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles m_ra_it.Click
        'SET RANDOM_SET=1
        RANDOM_SET = 1
        '############################################################################################
        '-
        '       EVERY MALFUNCTION INITIALISES ITS OWN STUFF WHEN YOU CHOOSE RANDOM MALFUNCTION
        '-
        '############################################################################################
        'killing existing malfs and any other needed prep 
        SETPAR(2, RAN_ALLOW)
        Call do_model_timer_menu(RANDOM_SET, DISABLE_AVI_PLAYBACK)

        m_fr_it.Checked = False
        m_of_it.Checked = False
        m_ra_it.Checked = True
        m_us_it.Checked = False
    End Sub


    ''' <summary>
    ''' Selects random mode 2, following the same sequence as the other mode handlers.
    ''' </summary>
    Public Sub m_us_it_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles m_us_it.Click
        'SET RANDOM_SET = 2
        RANDOM_SET = 2

        'killing existing malfs and any other needed prep
        SETPAR(2, RAN_ALLOW)
        Call do_model_timer_menu(RANDOM_SET, DISABLE_AVI_PLAYBACK)

        m_fr_it.Checked = False
        m_of_it.Checked = False
        m_ra_it.Checked = False
        m_us_it.Checked = True

    End Sub
    Public Sub MSSEL_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MSSEL.Click
        ' GetIndex returns the position of the clicked item in the control array. Index 0 picks
        ' the 100 ms step, and any other index picks 200 ms.
        Dim index As Short = MSSEL.GetIndex(eventSender)
        If index = 0 Then
            Call MS100()
        Else
            Call MS200()
        End If
    End Sub
    Public Sub uni_m_or_a_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles uni_m_or_a.Click
        ' Index 0 checks the first unit item and any other index checks the second, so exactly one
        ' stays checked. The same index is then passed to SET_UNITS.
        Dim index As Short = uni_m_or_a.GetIndex(eventSender)

        If index = 0 Then
            _uni_m_or_a_0.Checked = True
            _uni_m_or_a_1.Checked = False
        Else
            _uni_m_or_a_0.Checked = False
            _uni_m_or_a_1.Checked = True
        End If

        SET_UNITS(index)

    End Sub
    ' Sub to turn avi video off
    Public Sub Video_off_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Video_off.Click

        ' Setting the flag alone changes nothing. The menu routine must run again with it,
        ' together with the current RANDOM_SET.
        DISABLE_AVI_PLAYBACK = True

        Call do_model_timer_menu(RANDOM_SET, DISABLE_AVI_PLAYBACK)

    End Sub
    ' Sub to turn avi video on
    Public Sub Video_on_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Video_on.Click

        ' Clears the flag and re-runs the menu routine, mirroring Video_off_Click.
        DISABLE_AVI_PLAYBACK = False

        Call do_model_timer_menu(RANDOM_SET, DISABLE_AVI_PLAYBACK)

    End Sub


    ''' <summary>
    ''' Accepts whole numbers from 1 to 999 as a custom tick interval in milliseconds. For example,
    ''' "0" gives the positive-value message, "1500" gives the smaller-value message, and "2.5" or
    ''' "abc" fail TryParse and give the third message.
    ''' </summary>
    Private Sub tbTempConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTempConfirm.Click
        Dim res As Integer

        If Integer.TryParse(tbTempStep.Text, res) Then
            If res > 0 And res < 1000 Then
                ' Only the interval changes. yitim and maxiterates keep the values from the last
                ' MS100 or MS200 call, so the engine time per tick and the ticks per slow update
                ' stay the same.
                MainForm.model_timer.Timer1.Interval = res
                tbTempConfirm.Checked = True
                ' Both fixed-step items are unchecked because the custom interval now replaces
                ' them.
                _MSSEL_0.Checked = False
                _MSSEL_1.Checked = False
                Label1.Text = "Step time " + Timer1.Interval.ToString() + " ms"
            ElseIf res <= 0 Then
                MessageBox.Show("Please enter a positive value")
            Else
                MessageBox.Show("Please enter a smaller positive value")
            End If
        Else
            MessageBox.Show("Please only enter whole, positive, numbers of size less than 1000")
        End If

    End Sub

    ''' <summary>
    ''' Shared, so one value is common to every instance of the form. Each Load resets it to 0.
    ''' </summary>
    Private Shared intTemp As Integer
    Dim blnTempFlag As Boolean = True

    ''' <summary>
    ''' Created with the form. DoWork is attached in Load, so a RunWorkerAsync issued before Load
    ''' would run no handler.
    ''' </summary>
    Private trendWorker As New BackgroundWorker
    Public blnDoSoonerstyleTrends As Boolean = True

    Private Sub ShowInstallDirectoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowInstallDirectoryToolStripMenuItem.Click
        ' Application.StartupPath is the folder of the running executable.
        MessageBox.Show(Application.StartupPath)

    End Sub

    ''' <summary>
    ''' Defaults to False. model_timer_Load sets it to True.
    ''' </summary>
    Dim blnTempFlag2 As Boolean
End Class
