Option Strict Off
Option Explicit On
''' <summary>
''' Window that board panel 2 opens; DISP_MAINCP writes its labels.
''' </summary>
Friend Class maincp1
	Inherits System.Windows.Forms.Form

	Private Sub maincp1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' -1 (True) marks it open, and 0 marks it closed.
		maincp1_loaded = -1
	End Sub

	Private Sub maincp1_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		maincp1_loaded = 0
	End Sub
End Class
