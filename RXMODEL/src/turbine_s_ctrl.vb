Option Strict Off
Option Explicit On
''' <summary>
''' Window that board panel 8 opens; its flag is named turb_sc_loaded rather than after the class,
''' and is -1 while loaded and 0 once closed.
''' </summary>
Friend Class turbine_s_ctrl
	Inherits System.Windows.Forms.Form

	Private Sub turbine_s_ctrl_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		turb_sc_loaded = -1
	End Sub

	Private Sub turbine_s_ctrl_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		turb_sc_loaded = 0
	End Sub
End Class
