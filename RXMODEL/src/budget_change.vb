' A form that keeps the external budget_change_loaded flag true while it is open, and closes
' itself when Command1 is clicked.
Option Strict Off
Option Explicit On

Friend Class budget_change
    Inherits System.Windows.Forms.Form
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Me.Close()
    End Sub

    Private Sub budget_change_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        budget_change_loaded = True
    End Sub
	
	Private Sub budget_change_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' FormClosed runs after every close, including the one from Command1, so the flag is
		' cleared however the form is dismissed.
		budget_change_loaded = False
	End Sub
End Class
