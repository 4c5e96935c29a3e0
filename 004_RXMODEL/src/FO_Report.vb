Option Strict Off
Option Explicit On
Friend Class FO_Report
	Inherits System.Windows.Forms.Form

	Private Sub FO_Report_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' The caller leaves the anchor in twips, relative to the screen.
		Me.SetBounds(Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsX(xx_report) - MainForm.Left, Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsY(yy_report) - MainForm.Top, 0, 0, System.Windows.Forms.BoundsSpecified.X Or System.Windows.Forms.BoundsSpecified.Y)
		fo_report_loaded = -1
	End Sub

	Private Sub FO_Report_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		fo_report_loaded = 0
	End Sub
End Class
