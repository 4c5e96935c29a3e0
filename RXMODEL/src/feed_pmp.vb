Option Strict Off
Option Explicit On
''' <summary>
''' Window that board panel 16 opens.
''' </summary>
Friend Class feed_pmp
	Inherits System.Windows.Forms.Form

	Private Sub feed_pmp_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' -1 is VB's True; FormClosed sets feed_pmp_loaded back to 0, so the flag is nonzero only
		' while the form is loaded.
		feed_pmp_loaded = -1
	End Sub

	Private Sub feed_pmp_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		feed_pmp_loaded = 0
	End Sub
End Class
