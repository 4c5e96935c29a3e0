Option Strict Off
Option Explicit On
Friend Class SD_COOLING
	Inherits System.Windows.Forms.Form

	Private Sub SD_COOLING_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' -1 is True, so the board's next click on this panel closes this window rather than
		' opening another.
		sd_cooling_loaded = -1
	End Sub

	Private Sub SD_COOLING_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' Reset on close, so the next click opens a new window.
		sd_cooling_loaded = 0
	End Sub
End Class
