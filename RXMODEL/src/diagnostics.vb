Option Strict Off
Option Explicit On
''' <summary>
''' Form whose presence is mirrored in diagnostics_loaded: Load stores -1 (True in VB) and
''' FormClosed stores 0, so nonzero means the form is open.
''' </summary>
Friend Class diagnostics
	Inherits System.Windows.Forms.Form

	Private Sub diagnostics_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		diagnostics_loaded = -1
	End Sub

	Private Sub diagnostics_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		diagnostics_loaded = 0
	End Sub
End Class
