Option Strict Off
Option Explicit On
''' <summary>
''' Window that board panel 3 opens; maincp2_loaded is -1, VB's True, while it is loaded and 0 after
''' FormClosed.
''' </summary>
Friend Class maincp2
	Inherits System.Windows.Forms.Form

	Private Sub maincp2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		maincp2_loaded = -1
	End Sub

	Private Sub maincp2_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		maincp2_loaded = 0
	End Sub
End Class
