Option Strict Off
Option Explicit On
Friend Class COND_MAKEUP
	Inherits System.Windows.Forms.Form

	Private Sub COND_MAKEUP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' COND_MAKEUP_LOADED uses VB's True value -1 while loaded; FormClosed returns it to 0, so
		' it tracks this form's lifetime only.
		COND_MAKEUP_LOADED = -1
	End Sub

	Private Sub COND_MAKEUP_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		COND_MAKEUP_LOADED = 0
	End Sub
End Class
