Option Strict Off
Option Explicit On
Friend Class about
	Inherits System.Windows.Forms.Form

	Private Sub about_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' The label shows the application title from the assembly information.
		Label1.Text = My.Application.Info.Title
	End Sub
End Class
