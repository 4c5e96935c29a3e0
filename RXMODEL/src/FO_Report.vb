Option Strict Off
Option Explicit On
Friend Class FO_Report
	Inherits System.Windows.Forms.Form

	Private Sub FO_Report_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' The caller leaves the anchor in twips, relative to the screen.
		Me.SetBounds(Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsX(xx_report) - MainForm.Left, Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsY(yy_report) - MainForm.Top, 0, 0, System.Windows.Forms.BoundsSpecified.X Or System.Windows.Forms.BoundsSpecified.Y)
		fo_report_loaded = -1
	End Sub

	' "Repair it now" repairs item malfnum and charges its cost; a short budget refuses it with
	' the Budget Office's memo. The report then closes.
	Private Sub Label2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label2.Click
		If SETMAL(malfnum, 0) < 0 Then
			MsgBox("Comrade, have you checked the budget lately ?" & vbCrLf & "You do not have enough money in the budget" & vbCrLf & "to repair this piece of equipment.", MsgBoxStyle.Information, "Budget Office Memo")
		End If
		Close()
	End Sub

	' "Ignore it for now" leaves the item broken.
	Private Sub Label3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label3.Click
		Close()
	End Sub

	Private Sub FO_Report_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		fo_report_loaded = 0
	End Sub
End Class
