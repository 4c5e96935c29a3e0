Option Strict Off
Option Explicit On
Friend Class ALARMS
	Inherits System.Windows.Forms.Form

	Private Sub ALARMS_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' -1 is Visual Basic's True: alarms_loaded stays True from first load until the FormClosed
		' handler below resets it to 0.
		alarms_loaded = -1
	End Sub

	Private Sub ALARMS_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		alarms_loaded = 0
	End Sub
End Class
