Option Strict Off
Option Explicit On

Friend Class show_help

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' Hosts this caption inside MainForm as an MDI child and shows MainForm so it is visible.
		Me.MdiParent = MainForm
		MainForm.Show()
	End Sub

    Private Sub Label1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label1.Click
        Close()
        GLOBALRX.help_flag = 0
    End Sub
End Class
