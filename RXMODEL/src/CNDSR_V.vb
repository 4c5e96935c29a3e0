' Button arrays pass 0 or 1 to the external SETCND routine, with 0 or 1 as its second argument,
' and a shared flag tracks whether the form is open.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class cndsr_v
	Inherits System.Windows.Forms.Form
	Private Declare Function SETCND Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short) As Short

	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		Dim i As Short
		Dim Index As Short = Command4.GetIndex(eventSender)
		' Even indexes give 1 and odd ones give 0, so index 2 sends 1; the returned code is
		' ignored.
		Dim X As Single = 1 - Index Mod 2
		i = SETCND(X, 0)
	End Sub
	
	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
		Dim i As Short
		Dim Index As Short = Command5.GetIndex(eventSender)
		' This is the reverse of Command4: index 3 sends 1 and index 0 sends 0.
		Dim X As Single = Index Mod 2
		i = SETCND(X, 1)
	End Sub
	
	Private Sub cndsr_v_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' -1 is True in VB, and FormClosed resets the flag to 0.
		CNDSR_v_loaded = - 1
	End Sub
	
	Private Sub cndsr_v_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		CNDSR_v_loaded = 0
	End Sub
End Class
