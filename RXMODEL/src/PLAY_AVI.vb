Option Strict Off
Option Explicit Off
Imports VB = Microsoft.VisualBasic
Friend Class PLAY_AVI
	Inherits System.Windows.Forms.Form


    Dim first_bar_position As Integer
    Dim max_pos, min_pos As Single
    Dim FILE_PATH As String
	
	Private Declare Function WinExec Lib "Kernel32" (ByVal lpCmdLine As String, ByVal nCmdShow As Short) As Integer
	Private Declare Function GTLONG Lib "chrnob_32.dll" (ByRef I As Integer) As Integer
	Private Declare Function GETAVI Lib "chrnob_32.dll" (ByRef lp As Object, ByRef n As Short) As Short
	
	
	Private Const SW_SHOWNORMAL As Short = 1
	Private Const SW_SHOWMAXIMIZED As Short = 3
	Private Const SW_SHOW As Short = 5
	Private Const SW_SHOWNA As Short = 8
	
	
	''' <summary>
	''' Stops playback first, then either hands the form to check_4_malf with PLAY_TXT_AFTER_AVI or,
	''' when that is zero, just minimizes the window.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim I As Short
		MMControl1.Command = "Stop"
		
		
		If PLAY_TXT_AFTER_AVI Then
			I = check_4_malf(PLAY_TXT_AFTER_AVI, Me)
		Else
			Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
		End If
		
		' Only an AVI_NUM of 100 sets ALL_OVER_NOW to 2; every other value leaves it untouched.
		If AVI_NUM = 100 Then ALL_OVER_NOW = 2
		Exit Sub
		
		
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Steps back to the start, then plays; the button label is reset so the pause toggle
		' matches a playing clip.
		MMControl1.Command = "prev"
		Command3.Text = "Pause"
		MMControl1.Command = "play"
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		
		' The button caption doubles as the playback state, so the caption and the MCI command
		' must always change together.
		If Command3.Text = "Pause" Then
			MMControl1.Command = "pause"
			Command3.Text = "Play"
		Else
			Command3.Text = "Pause"
			MMControl1.Command = "play"
		End If
		
		
	End Sub
	
	Private Sub PLAY_AVI_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		UPDATE_FORM_ERROR_TABLE = True
		
		' Pins this form above other windows as soon as it loads.
		Call on_top_always(Me, 1)
		
	End Sub
	
	
	
	Private Sub Form_Terminate_Renamed()
		ALLOW_NEXT_AVI = True
	End Sub
	
	
	
	
	
	Private Sub PLAY_AVI_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ON_TOP = False
        ' Closing the form releases the next clip, as a finished playback does.
        ALLOW_NEXT_AVI = True
	End Sub
	
	Private Sub MMControl1_Done(ByVal eventSender As System.Object, ByVal eventArgs As AxMCI.DmciEvents_DoneEvent) Handles MMControl1.Done
		' A notify code of 1 is the MCI success code, so only a clip that finished normally closes
		' the device and minimizes the window.
		If eventArgs.notifyCode = 1 Then
			MMControl1.Command = "close"
			Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
		End If
		' Set for every notify code, including failed or aborted playback.
		ALLOW_NEXT_AVI = True
	End Sub
	
	
End Class
