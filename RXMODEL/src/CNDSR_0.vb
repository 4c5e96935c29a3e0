Option Strict Off
Option Explicit On
Friend Class CNDSR_0
	Inherits System.Windows.Forms.Form

	Private Sub CNDSR_0_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		cndsr_0_loaded = -1
	End Sub

	Private Sub CNDSR_0_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' cndsr_up makes a new CNDSR_0 on each call, and any instance closing sets cndsr_0_loaded
		' to 0, even if another stays open.
		cndsr_0_loaded = 0
	End Sub
End Class
