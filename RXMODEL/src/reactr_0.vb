' Forwards click actions to PROCMDI routines or to MainForm's MDI layout, opens maincp1 and
' maincp2 windows on demand, and keeps reactr_0_loaded in step with the form's lifetime. The
' handlers keep no state of their own, and the loaded flag is the only shared value this class
' writes.
Partial Friend Class reactr_0
	Inherits System.Windows.Forms.Form

	Private Sub Alarm_it_Click()
		PROCMDI.alarm_up()
	End Sub
    

	Private Sub arrange_it_Click()
		MainForm.LayoutMdi(System.Windows.Forms.MdiLayout.ArrangeIcons)
	End Sub
    

	Private Sub bypass_it_Click()
		PROCMDI.bypass_up()
	End Sub
    

	Private Sub cascade_it_Click()
		MainForm.LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)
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
    

	Private Sub reactr_0_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' -1 is the Visual Basic value of True, so code that tests this flag sees the form as open
		' until FormClosed resets it to 0.
		reactr_0_loaded = -1
	End Sub
    

	Private Sub reactr_0_FormClosed(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		reactr_0_loaded = 0
	End Sub
    

	Private Sub Loop1_it_Click()
		Dim cp1 As maincp1
		cp1 = New RXMODEL.maincp1
		' Each click creates a new instance, so repeated clicks open several independent loop
		' windows, and Modeless returns at once without blocking this form.
		Microsoft.VisualBasic.Compatibility.VB6.Support.ShowForm(cp1, Microsoft.VisualBasic.Compatibility.VB6.FormShowConstants.Modeless, Nothing)
		cp1.WindowState = System.Windows.Forms.FormWindowState.Normal
	End Sub
    

	Private Sub loop2_it_Click()
		Dim cp2 As maincp2
		cp2 = New RXMODEL.maincp2
		Microsoft.VisualBasic.Compatibility.VB6.Support.ShowForm(cp2, Microsoft.VisualBasic.Compatibility.VB6.FormShowConstants.Modeless, Nothing)
		cp2.WindowState = System.Windows.Forms.FormWindowState.Normal
	End Sub
    

	Private Sub restore_it_Click()
		PROCMDI.rest_f()
	End Sub
    

	Private Sub save_it_Click()
		PROCMDI.save_f()
	End Sub
    

	Private Sub tile_h_it_Click()
		MainForm.LayoutMdi(System.Windows.Forms.MdiLayout.TileHorizontal)
	End Sub
    

	Private Sub tile_v_it_Click()
		MainForm.LayoutMdi(System.Windows.Forms.MdiLayout.TileVertical)
	End Sub
    

	Private Sub trend_it_Click()
		PROCMDI.trend_up()
	End Sub
    

	Private Sub turbine_it_Click()
		PROCMDI.turbine_up()
	End Sub
End Class
