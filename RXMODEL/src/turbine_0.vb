Option Strict Off
Option Explicit On
''' <summary>
''' Form that disp_turb_0 writes into; turbine_0_loaded is -1, VB's True, between Load and
''' FormClosed, and 0 once the form has closed.
''' </summary>
Friend Class turbine_0
	Inherits System.Windows.Forms.Form

	Private Sub turbine_0_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		turbine_0_loaded = -1
	End Sub

	Private Sub turbine_0_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		turbine_0_loaded = 0
	End Sub
End Class
