Option Strict Off
Option Explicit On
''' <summary>
''' Window opened by board panel 12 and written by disp_turb_aux; turb_aux_loaded reads -1 (True)
''' while open and 0 after closing.
''' </summary>
Friend Class turb_aux
	Inherits System.Windows.Forms.Form

	Private Sub turb_aux_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		turb_aux_loaded = -1
	End Sub

	Private Sub turb_aux_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		turb_aux_loaded = 0
	End Sub
End Class
