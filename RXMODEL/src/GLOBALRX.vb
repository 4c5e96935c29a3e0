' Holds the program-wide state that the other modules share. This includes the simulator DLL's
' file name and handle, two entry points into chrnob_32.dll, timing values, data paths, volumes,
' and one flag per window recording whether it is loaded. GetDriveStrings fills the path and
' volume fields from CHRNOBYL.ini. load_fortran_dll rewrites dll_filename, and all_ontop_again
' reads alarms_loaded, so these fields must be set before their readers run.
Option Strict Off
Option Explicit On
Module GLOBALRX
	''' <summary>
	''' Sized to 128 characters because load_fortran_dll passes its value to LoadLibrary, then lets
	''' GetModuleFileName write up to 128 characters back. It trims the value to the returned
	''' length, so it ends as the loaded module's full path.
	''' </summary>
	Public dll_filename As New Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString(128)
	Public dll_hndl As Short
	Public DISABLE_AVI_PLAYBACK As Boolean
	Public Override_AVI_PLAYBACK As Boolean
	Public FULCON As Single
	''' <summary>
	''' Both declarations pass the index, and for HEPAST also the value, by reference, so the DLL
	''' receives the addresses of these Short and Single variables.
	''' </summary>
	Public Declare Function HEPAGT Lib "chrnob_32.dll" (ByRef I As Short) As Single
	Public Declare Function HEPAST Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short) As Short
	Public HOTW_LEVEL_CTRL_LOADED As Short
	Public balance_sheet_LOADED As Short
	Public maxiterates As Short
	Public yitim As Single
	Public TOTALTIME As Single
	Public TIMEAVG As Single
	Public time_ratio As Single
	Public time_avg_10 As Single
	Public time_avg_cnt As Short
	Public next_snd_index As Short
	Public ALLOW_NEXT_AVI As Boolean
	Public PICK_AVI As Short
	Public PICK_MAL As Short
	''' <summary>
	''' The upper bound is 10000, so the array has 10001 elements, indices 0 through 10000.
	''' </summary>
	Public game_data(10000) As Single
	Public Window_title As String
    ''' <summary>
    ''' These four values equal the System.Windows.Forms.MdiLayout members Cascade 0, TileHorizontal
    ''' 1, TileVertical 2 and ArrangeIcons 3.
    ''' </summary>
    Public Const ARRANGE_ICONS As Short = 3
    Public Const CASCADE As Short = 0
    Public Const TILE_HORIZONTAL As Short = 1
    Public Const TILE_VERTICAL As Short = 2
	
	
	' Global Flag
	Public timsho As Short
	Public ALL_OVER_NOW As Short
	
	Public MAIN_STATE As Short
	Public global_file_path As String
	''' <summary>
	''' Typed as Object, so GetDriveStrings can assign strings to it, and AVI_PATH is built from
	''' DATA_DRIVE by late-bound concatenation under Option Strict Off.
	''' </summary>
	Public RUNTIME_DRIVE As Object
	Public RUNTIME_PATH As String
	Public SAVED_PATH As String
	Public DATA_DRIVE As Object
	Public IC_DATA_PATH As String
	Public SOUND_PATH As String
	Public AVI_PATH As String
	Public AVI_DIR As String
	''' <summary>
	''' A fixed-length string keeps exactly 13 characters, padding shorter names with spaces and
	''' cutting longer ones.
	''' </summary>
	Public AVI_FILENAME As New Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString(13)
	Public AVI_NUM As Short
	Public INFO_DISPLAY_LOADED As Short
	Public ALARM_VOL As Short
	Public ALARM_SILENCE As Short
	Public AVI_VOL As Short
	Public SAVE_VOL As Short
	Public alarm_filename As String
	Public SOUND_PLAYING As Short
	Public PLAY_TXT_AFTER_AVI As Short
	Public THIS_MAL As Short
	Public RAN_ALLOW As Short
	Public RANDOM_SET As Short
	Public random_value(3) As Short
	Public yy_report As Short
	Public xx_report As Short
	Public fo_report_loaded As Short
	Public malfnum As Short
	Public Who_r_you As Short
	Public ic_Dword_count As Integer
	Public help_flag As Short
	Public diagnostics_loaded As Short
	Public control_menu_id As Short
	Public fuel_new_flag As Short
	Public fuel_target As Short
	Public fuel_old_flag As Short
	Public fuel_source As Short
	Public fuel_monitor_flag As Short
	Public fuel_monitor As Short
	Public alarms_loaded As Short
	Public trends_loaded As Short
	Public trendsv_loaded As Short
	Public scemat_0_loaded As Short
	Public reactr_0_loaded As Short
	Public maincp1_loaded As Short
	Public maincp2_loaded As Short
	Public react_rod_loaded As Short
	Public rx_control_loaded As Short
	Public sd_cooling_loaded As Short
	Public ecc_control_loaded As Short
	Public turbine_0_loaded As Short
	Public turb_sc_loaded As Short
	Public turb_aux_loaded As Short
	Public bypass_0_loaded As Short
	Public feedsys_0_loaded As Short
	Public feed_pmp_loaded As Short
	Public FEEDhtr_0_loaded As Short
	Public drain_ctrl_loaded As Short
	Public COND_MAKEUP_LOADED As Short
    Public cndsr_0_loaded As Short
    Public CNDSR_v_loaded As Short
    Public HEPA_FLTR_LOADED As Short
    Public deaer_0_loaded As Short
    Public deaer_lc_loaded As Short
    Public deaer_pc_loaded As Short
    Public TREND_SELECT_LOADED As Short
    Public major_sum_loaded As Short
    Public budget_change_loaded As Short
    Public superlnk_hndl As Integer
    Public superlnk_PROC As Integer
    Public account_hndl As Short
    Public focus_timer As Short
    Public pause_model_timer As Short
    Public PAUSE_HELP_TIMER As Short
    Public PAUSE_account_TIMER As Short
    Public PAUSE_avi_TIMER As Short
    Public TEXT1_level_ctrl_ACTIVE As Short
    Public TEXT1_drain_ctrl_ACTIVE As Short
    Public TEXT1_turbn_lc_ACTIVE As Short
    Public LEVEL_CTRL_FOCUS As Short
    Public DRAIN_CTRL_FOCUS As Short
    Public TURBN_LC_FOCUS As Short
    Public TIME1 As Integer
    Public TIME2 As Integer
    Public TimeSTR As String
End Module
