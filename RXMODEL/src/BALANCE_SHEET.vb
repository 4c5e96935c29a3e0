Option Strict Off
Option Explicit On
Friend Class BALANCE_SHEET
	Inherits System.Windows.Forms.Form

	Private Sub BALANCE_SHEET_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' balance_sheet_LOADED is -1 (True) only between this Load and FormClosed; constructing
		' the form without showing it does not set it.
		balance_sheet_LOADED = -1
	End Sub

	Private Sub BALANCE_SHEET_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		balance_sheet_LOADED = 0
	End Sub
End Class
