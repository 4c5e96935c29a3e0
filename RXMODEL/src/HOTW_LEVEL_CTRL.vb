Option Strict Off
Option Explicit On
Friend Class HOTW_LEVEL_CTRL
	Inherits System.Windows.Forms.Form

	Private Sub HOTW_LEVEL_CTRL_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		HOTW_LEVEL_CTRL_LOADED = -1
	End Sub

	Private Sub HOTW_LEVEL_CTRL_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' Clearing the flag in FormClosed, not FormClosing, means HOTW_LEVEL_CTRL_LOADED stays -1
		' if a closing handler cancels the close.
		HOTW_LEVEL_CTRL_LOADED = 0
	End Sub
End Class
