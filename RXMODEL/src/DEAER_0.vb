' Menu form whose items open other plant views or save and restore through PROCMDI, or rearrange
' MainForm's child windows, while a shared flag records whether this form is open.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class DEAER_0
	Inherits System.Windows.Forms.Form

	Private Sub Alarm_it_Click()
		PROCMDI.alarm_up()
	End Sub

	Private Sub arrange_it_Click()
		' Each window-arrangement item passes a different MdiLayout value to MainForm.LayoutMdi.
		Call MainForm.LayoutMdi(System.Windows.Forms.MdiLayout.ArrangeIcons)
	End Sub

	Private Sub bypass_it_Click()
		PROCMDI.bypass_up()
	End Sub

	Private Sub cascade_it_Click()
		Call MainForm.LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)
	End Sub

	Private Sub cndsr_it_Click()
		PROCMDI.cndsr_up()
	End Sub

	Private Sub daer_it_Click()
		PROCMDI.deaer_up()
	End Sub

	Private Sub feed_it_Click()
		PROCMDI.feed_up()
	End Sub

	Private Sub DEAER_0_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' -1 is True in Visual Basic, so the shared flag reads as set while this form is open.
		deaer_0_loaded = -1
	End Sub

	Private Sub DEAER_0_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' Clearing the flag on close tells code that checks deaer_0_loaded that the form is gone.
		deaer_0_loaded = 0
	End Sub

	Private Sub reactor_it_Click()
		PROCMDI.reactor_up()
	End Sub

	Private Sub restore_it_Click()
		PROCMDI.rest_f()
	End Sub

	Private Sub save_it_Click()
		PROCMDI.save_f()
	End Sub

	Private Sub tile_h_it_Click()
		Call MainForm.LayoutMdi(System.Windows.Forms.MdiLayout.TileHorizontal)
	End Sub

	Private Sub tile_v_it_Click()
		Call MainForm.LayoutMdi(System.Windows.Forms.MdiLayout.TileVertical)
	End Sub

	Private Sub trend_it_Click()
		PROCMDI.trend_up()
	End Sub

	Private Sub turbine_it_Click()
		PROCMDI.turbine_up()
	End Sub
End Class
