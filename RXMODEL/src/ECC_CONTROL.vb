Option Strict Off
Option Explicit On
Friend Class ECC_CONTROL
	Inherits System.Windows.Forms.Form

	Private Sub ECC_CONTROL_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' ecc_control_loaded goes to -1, Visual Basic's True, when the window first loads, and
		' back to 0 once it has closed.
		ecc_control_loaded = -1
	End Sub

	Private Sub ECC_CONTROL_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		ecc_control_loaded = 0
	End Sub
End Class
