Option Strict Off
Option Explicit On
Friend Class Drain_ctrl
	Inherits System.Windows.Forms.Form

	Private Sub Drain_ctrl_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' -1 marks the drain control window as loaded; the FormClosed handler below sets
		' drain_ctrl_loaded back to 0 (False).
		drain_ctrl_loaded = -1
	End Sub

	Private Sub Drain_ctrl_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		drain_ctrl_loaded = 0
	End Sub
End Class
