Option Strict Off
Option Explicit On
Friend Class HEPA_FLTR
	Inherits System.Windows.Forms.Form

	Private Sub HEPA_FLTR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Load fires before the window is first shown, so HEPA_FLTR_LOADED is already -1 (True)
		' when it appears.
		HEPA_FLTR_LOADED = -1
	End Sub

	Private Sub HEPA_FLTR_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		HEPA_FLTR_LOADED = 0
	End Sub
End Class
