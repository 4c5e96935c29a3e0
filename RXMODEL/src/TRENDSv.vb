' Trend display window that, while open, sets TRENDSV_LOADED, calls SETPLT(-1) and disables
' MainForm's trend_it control; closing reverses each of these. Double-clicking its picture opens
' the trend_select window, or rebuilds it if minimized, and moves it beside this form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class TRENDSv
	Inherits System.Windows.Forms.Form
	Private Declare Sub SETPLT Lib "chrnob_32.dll" (ByRef I As Short)
	Private Declare Sub GRINIT Lib "chrnob_32.dll" ()
	
	
	
	Private Sub Command2_Click()
	End Sub
	
	Private Sub TRENDSv_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		TRENDSV_LOADED = True
		Call SETPLT(-1)
		MainForm.trend_it.Enabled = False
		' Places the window directly below controlboard, at the left edge.
		Me.Top = controlboard.Height
		Me.Left = 0
	End Sub
	
	
	' On closing, not closed: Mono has already disposed an MDI child's pictures when FormClosed comes.
	Private Sub TRENDSv_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' A nonzero TNUM runs DO_TRENDSV1 once for each value from TNUM to 9, so a TNUM of 7 gives
		' three calls and a TNUM above 9 gives none.
		If TNUM Then
			Dim x As Short
			For x = TNUM To 9
				Call DO_TRENDSV1()
			Next x
		End If
		TRENDSV_LOADED = False
		' Pairs with the SETPLT(-1) done at load.
		Call SETPLT(0)
		MainForm.trend_it.Enabled = True
	End Sub
	
	Private Sub Picture1_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.DoubleClick

        If Not TREND_SELECT_LOADED Then
            MainForm.CBStatic.trend_select = New trend_select()
            VB6.Support.ShowForm(MainForm.CBStatic.trend_select, VB6.FormShowConstants.Modeless, Nothing)
            MainForm.CBStatic.trend_select.WindowState = FormWindowState.Normal
            MainForm.CBStatic.trend_select.Size = New System.Drawing.Size(235, 463)

            MainForm.CBStatic.trend_select.Location = New System.Drawing.Point(300, 300)
        Else


            ' An open but minimized selector is closed and rebuilt at normal size and a fixed
            ' position. An open selector that is not minimized is kept as it is and only moved
            ' below.
            If MainForm.CBStatic.trend_select.WindowState = FormWindowState.Minimized Then
                MainForm.CBStatic.trend_select.Close()
                MainForm.CBStatic.trend_select = New trend_select()
                VB6.Support.ShowForm(MainForm.CBStatic.trend_select, VB6.FormShowConstants.Modeless, Nothing)
                MainForm.CBStatic.trend_select.WindowState = FormWindowState.Normal

                MainForm.CBStatic.trend_select.Size = New System.Drawing.Size(235, 463)

                MainForm.CBStatic.trend_select.Location = New System.Drawing.Point(300, 300)
            End If
        End If
        ' This runs on every path. It puts the selector's left edge at this form's width, just to
        ' its right when this form sits at Left 0.
        MainForm.CBStatic.trend_select.Left = Me.Width
	End Sub
End Class
