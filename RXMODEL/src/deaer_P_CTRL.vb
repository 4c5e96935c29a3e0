Option Strict Off
Option Explicit On
''' <summary>
''' Window that board panel 9 opens; deaer_pc_loaded holds -1, VB's True, from Load until FormClosed
''' resets it to 0.
''' </summary>
Friend Class deaer_P_CTRL
	Inherits System.Windows.Forms.Form

	Private Sub deaer_P_CTRL_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		deaer_pc_loaded = -1
	End Sub

	Private Sub deaer_P_CTRL_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		deaer_pc_loaded = 0
	End Sub
End Class
