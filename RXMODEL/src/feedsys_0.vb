' Keeps the shared feedsys_0_loaded flag in step with this window: -1 while it is loaded, 0 once
' it closes.
Option Strict Off
Option Explicit On
Friend Class feedsys_0
	Inherits System.Windows.Forms.Form

	Private Sub feedsys_0_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' -1 is True in Visual Basic.
		feedsys_0_loaded = -1
	End Sub

	Private Sub feedsys_0_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		feedsys_0_loaded = 0
	End Sub
End Class
