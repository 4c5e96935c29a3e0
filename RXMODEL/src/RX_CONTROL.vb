Option Strict Off
Option Explicit On
Friend Class RX_CONTROL
	Inherits System.Windows.Forms.Form

	Private Sub RX_CONTROL_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Sets the shared loaded flag to -1, the integer form of VB True, while this form is open.
		rx_control_loaded = -1
	End Sub

	Private Sub RX_CONTROL_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' Resets the flag to 0 on close, so other code sees the form as not loaded.
		rx_control_loaded = 0
	End Sub
End Class
