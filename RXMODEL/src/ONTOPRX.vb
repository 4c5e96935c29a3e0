' Changes window z-order through the user32 SetWindowPos call, always passing flags that keep each
' window's position and size. on_top_always sets or clears the topmost state. all_ontop_again
' reapplies topmost to the model timer window, and to the alarm window when alarms_loaded is
' nonzero. move_to_top raises a window without making it topmost.
Option Strict Off
Option Explicit On
Module ONTOPRX
	' make sure window is on top of everything
	Private Const SWP_NOMOVE As Short = &H2s
	Private Const SWP_NOSIZE As Short = &H1s
	''' <summary>
	''' 2 Or 1 gives 3, so SetWindowPos ignores the zero coordinates and sizes passed below and only
	''' reorders the window.
	''' </summary>
	Private Const FLAGS As Short = SWP_NOMOVE Or SWP_NOSIZE
	Private Const HWND_TOPMOST As Short = -1
	Private Const HWND_NOT_TOPMOST As Short = -2
    Private Const HWND_BOTTOM As Short = 1 '.notopmost, rehide topmost
    Private Const HWND_TOP As Short = 0
    Public Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer
    Public Declare Function SetFocus Lib "user32" (ByVal hwnd As Integer) As Integer
	
	Sub on_top_always(ByRef formused As System.Windows.Forms.Form, ByRef State As Short)
		
		' Only 0 clears topmost; any other value, such as 1 or -1, sets it.
		If State = 0 Then
            SetWindowPos(formused.Handle.ToInt32, _
                 HWND_NOT_TOPMOST, 0, 0, 0, 0, _
                 FLAGS)
			
		Else
            SetWindowPos(formused.Handle.ToInt32, _
                 HWND_TOPMOST, 0, 0, 0, 0, _
                 FLAGS)
		End If
	End Sub
	Sub all_ontop_again()
		' call never ontop alarm window to make sure it is not
		' concealed in back-windows mode
		
		If alarms_loaded <> 0 Then
			With MainForm.CBStatic
				on_top_always(.ALARMS, 1)
			End With
		End If
		
		With My.Forms
			on_top_always(.model_timer, 1)
		End With
		
		
	End Sub
	Sub setfocus_to_me(ByRef formused As System.Windows.Forms.Form)
        SetFocus(formused.Handle.ToInt32)
	End Sub
	
	Sub move_to_bottom(ByRef formused As System.Windows.Forms.Form) 'not used
		
        formused.SendToBack()
		
	End Sub
	
	Sub move_to_top(ByRef formused As System.Windows.Forms.Form)
		SetWindowPos(formused.Handle.ToInt32, HWND_TOP, 0, 0, 0, 0, FLAGS)
		
	End Sub
End Module
