' Lets the user choose a file with drive, directory and file lists, then either writes the
' simulator's data block to that file or loads it back, depending on the action button's caption.
' Both paths ask PROCINI.CONFIRM_FILE first, get the element count from GET_DATA_CNT, and move
' values between the DLL and game_data with RET_IC_DATA or SET_IC_DATA. Trend windows are closed
' before the file work and may be redrawn after it. pause_model_timer stays at -1 while the form
' is open and goes back to 0 when it closes.
Option Strict Off
Option Explicit On
Friend Class GETFILE
	Inherits System.Windows.Forms.Form
	
	Dim SearchFlag As Short
	''' <summary>
	''' Holds GETPLT's result from the last Save/Restore click; the error handlers use it to decide
	''' whether to redraw trends.
	''' </summary>
	Dim SAVE_PLT_FLAG As Short
	
	'from GETFILE->TASK Data File...
	
	'PROGRAM HISTORY
	'--------------------------------------------------------------------------------
	'3/24/95      SENT TO PROCDLL FOR OPTIMIZATION
	'5/1/95       ADDED CHECK FOR NON-EXISTANCE OF TREND FILES
	'*************************************************************

    Private Declare Function GET_DATA_CNT Lib "chrnob_32.dll" (ByRef I As Short) As Integer
    Private Declare Function RET_IC_DATA Lib "chrnob_32.dll" (ByRef lPARAM As Single, ByRef LNTH As Integer) As Integer
    Private Declare Function SET_IC_DATA Lib "chrnob_32.dll" (ByRef lPARAM As Single, ByRef LNTH As Integer) As Integer
    Private Declare Function GETPAR Lib "chrnob_32.dll" (ByRef I As Short) As Short
    Private Declare Function GETPLT Lib "chrnob_32.dll" () As Short
    Private Declare Sub SETPLT Lib "chrnob_32.dll" (ByRef I As Short)
    Private Declare Sub ALARST Lib "chrnob_32.dll" (ByRef V As Short, ByRef I As Short)

	
	Private Sub cmdRest_Save_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRest_Save.Click
		'******************************************************************************
		'THIS SUBROUTINE SAVES AND RESTORES THE FILE fs TO AND FROM
		'THE COMMON BLOCK IDs.
		'******************************************************************************

		Dim I As Short
		Dim J As Integer
		Dim M As Integer
		Dim LS_EOL As String
		Dim FIL_IMAGE As String
		Dim FILE_HANDLE As Integer
		
		Dim SAVE_DATUM As Double
		Dim SAVE_LNTH As Integer
		Dim PROMPT As String
		Dim FILE_LENGTH As Integer
		Dim msg As Object
		' Read before the trend windows are closed, so the later redraw follows the state from
		' before the click.
		SAVE_PLT_FLAG = GETPLT
        If MainForm.model_timer.blnDoSoonerstyleTrends Then
            MainForm.STrends.Close()
            If trendsv_loaded Then MainForm.TrendsStatic.Close()
        Else
            If trendsv_loaded Then MainForm.TrendsStatic.Close()
        End If
		LS_EOL = vbCrLf
		
		' The text box holds the file name chosen in filList, so it is joined to the listed
		' directory to form the full path.
		FIL_IMAGE = filList.Path & "\" & txtSearchSpec.Text
		If cmdRest_Save.Text = "&Save" Then
			
			I = 1
			' Mode 1 is passed for save, and 2 for restore below; the file is only touched when
			' the call returns 1.
			J = PROCINI.CONFIRM_FILE(FIL_IMAGE, I)
			If J = 1 Then
				I = 4
				J = GET_DATA_CNT(I)
				' Copies J values from the DLL into game_data, starting at element 0, so the array
				' must hold at least J elements.
				RET_IC_DATA(game_data(0), J)
				On Error GoTo save_err
				FILE_HANDLE = FreeFile
				FileOpen(FILE_HANDLE, FIL_IMAGE, OpenMode.Binary)
				' The first write sets the position to byte 1, and later FilePut calls continue
				' from there in order.
				FilePut(FILE_HANDLE, game_data(0), 1)
				For M = 1 To J - 1
					FilePut(FILE_HANDLE, game_data(M))
				Next M
				FileClose()
				
				FILE_LENGTH = FileLen(FIL_IMAGE)
				
				Window_title = "Chernobyl RBMK Reactor Unit 3 <" & txtSearchSpec.Text & ">"
				' Putting the pattern back also resets filList's filter through
				' txtSearchSpec_TextChanged.
				txtSearchSpec.Text = "*.ICD"
				
				Me.Close()
				
				If SAVE_PLT_FLAG Then
                    If MainForm.model_timer.blnDoSoonerstyleTrends Then
                        Call MainForm.STrends.InitTrends(0)
                    Else
                        Call DISPLAY.DISPLAY_TRENDSV((0))
                    End If
				End If
			End If
			
		ElseIf cmdRest_Save.Text = "&Restore" Then 
			
			I = 2
			J = PROCINI.CONFIRM_FILE(FIL_IMAGE, I)
			If J = 1 Then
				I = 4
				J = GET_DATA_CNT(I)
				On Error GoTo rest_err
				' The file must be exactly 4 bytes per element. For example, a count of 1000 needs
				' a 4000-byte file. Any other size is skipped with no message.
				If FileLen(FIL_IMAGE) = J * 4 Then
					' Can open it
					FILE_HANDLE = FreeFile
					FileOpen(FILE_HANDLE, FIL_IMAGE, OpenMode.Binary)
					FileGet(FILE_HANDLE, game_data(0), 1)
					For M = 1 To J
						' The EOF test stops reads from running past the end of the file.
						If Not EOF(FILE_HANDLE) Then FileGet(FILE_HANDLE, game_data(M))
					Next M
                    FileClose()
					
					' The data is only handed back to the DLL once the whole file has been read.
					SET_IC_DATA(game_data(0), J)
					
					Window_title = "Chernobyl RBMK Reactor Unit 3 <" & txtSearchSpec.Text & ">"
					txtSearchSpec.Text = "*.ICD"
					
					Me.Close()
					' Once the data is restored, the units and the parameters from GETPAR 1 and 2
					' are reloaded, and the timer menu, trends and alarms are rebuilt.
					Call UNITSMDI.INIT_UNITS()
					Who_r_you = PROCMDI.GETPAR(1)
					RAN_ALLOW = PROCMDI.GETPAR(2)
					I = RANDOM_SET
					DISPLAY.do_model_timer_menu(I, DISABLE_AVI_PLAYBACK)
					Call DISPLAY.DISPLAY_TRENDSV((0))
					Call ALARST(20, 1)
					Call PROCMDI.ack_alarms()
				End If
			End If
		End If
		
		Exit Sub
		
save_err: 
		' Closes any file left open when a write failed.
		FileClose()
		msg = "ERROR saving game file " & FIL_IMAGE & LS_EOL
		msg = msg & "Choose OK to continue."
		MsgBox(msg, MsgBoxStyle.Information, "File Message")
		If SAVE_PLT_FLAG Then Call DISPLAY.DISPLAY_TRENDSV((0))
		Exit Sub
		
rest_err: 
		msg = "ERROR restoring game file " & FIL_IMAGE & LS_EOL
		msg = msg & "Choose OK to continue."
		MsgBox(msg, MsgBoxStyle.Information, "File Message")
		If SAVE_PLT_FLAG Then Call DISPLAY.DISPLAY_TRENDSV((0))
		Exit Sub
	End Sub
	''' <summary>
	''' Closes the dialog without saving or restoring.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        Me.Close()
		
		If SAVE_PLT_FLAG Then
			
		End If
		
	End Sub
	Private Sub DirList_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dirList.Change

        filList.Path = dirList.Path

	End Sub
	Private Sub DirList_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dirList.Leave

        ' Turns the highlighted directory entry into the current path as focus leaves the list.
        dirList.Path = dirList.DirList(dirList.DirListIndex)

	End Sub
	Private Sub DrvList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles drvList.SelectedIndexChanged
		' If the new drive cannot be read, the drive list is set back to match the directory
		' list's current path.
		On Error GoTo DriveErr
		dirList.Path = drvList.Drive
		Exit Sub
DriveErr: 
		drvList.Drive = dirList.Path
	End Sub
	Private Sub filList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles filList.SelectedIndexChanged

        ' Changing the text also triggers txtSearchSpec_TextChanged, which uses the chosen name as
        ' the list's pattern.
        If filList.SelectedIndex >= 0 Then txtSearchSpec.Text = filList.Items(filList.SelectedIndex)

	End Sub
	Private Sub filList_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles filList.DoubleClick

        If filList.SelectedIndex >= 0 Then txtSearchSpec.Text = filList.Items(filList.SelectedIndex)

	End Sub
	Private Sub GETFILE_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim saved_dir As String
		Dim dir_ok As Object
		
		saved_dir = RUNTIME_DRIVE & "\" & SAVED_PATH
		On Error GoTo path_err
		' If Dir raises an error, saved_dir is cleared and Resume Next continues, so the directory
		' list is given an empty path.
		dir_ok = Dir(saved_dir, 0)
		On Error GoTo 0
		
		dirList.Path = saved_dir
		filList.Pattern = "*.ICD"
		txtSearchSpec.Text = filList.Pattern
		pause_model_timer = -1
		Exit Sub
path_err: 
		saved_dir = ""
		Resume Next
	End Sub
	
	
	Private Sub GETFILE_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        pause_model_timer = 0

	End Sub
	
	Private Sub txtSearchSpec_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSearchSpec.TextChanged

        On Error GoTo Err_fill
        ' An invalid pattern falls through to Err_fill, which puts back the default filter.
        filList.Pattern = txtSearchSpec.Text
        On Error GoTo 0
        Exit Sub
Err_fill:
        filList.Pattern = "*.icd"
        txtSearchSpec.Text = "*.icd"
        Resume Next

	End Sub
	Private Sub txtSearchSpec_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSearchSpec.Enter
		
		txtSearchSpec.SelectionStart = 0
		' Selects all of the text so that typing replaces the whole search spec.
		txtSearchSpec.SelectionLength = Len(txtSearchSpec.Text)
		
	End Sub
End Class
