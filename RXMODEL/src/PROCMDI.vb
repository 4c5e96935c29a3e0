Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Module PROCMDI
	''' <summary>
	''' Integer arguments are ByRef Short, so the DLL receives the address of a 16-bit value. When a
	''' caller passes a literal or an expression such as GETBYS(0) or I + 1, VB passes a temporary,
	''' and any write-back by the DLL is discarded.
	''' </summary>
	Declare Function GETBYS Lib "chrnob_32.dll" (ByRef I As Short) As Single
	Declare Function GETCND Lib "chrnob_32.dll" (ByRef I As Short) As Single
	''' <summary>
	''' Callers in this module read the value from X, written through the reference, not from the
	''' result. X must be a Single variable for the value to reach the caller.
	''' </summary>
	Declare Function GETDAR Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short) As Short
	''' <summary>
	''' Called here with 0 for the colour state, -1 for the list count, -2 for the ALARMS IN value,
	''' and 1-based line numbers for a line's colour code.
	''' </summary>
	Declare Function ALARMS_COLR Lib "chrnob_32.dll" (ByRef n As Short) As Short
	''' <summary>
	''' The string goes out as a character buffer. DISP_ALARMS hands it a 35-character padded
	''' fixed-length string, and the label shows lp.Value as it stands after the call.
	''' </summary>
	Declare Sub ALARMS_GET Lib "chrnob_32.dll" (ByVal lp As String, ByRef n As Short)
	Declare Sub DOALAR Lib "chrnob_32.dll" ()
	''' <summary>
	''' X is ByRef, which is why disp_budget_change resets it before every call.
	''' </summary>
	Declare Function CHNGET Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short) As Single
	Declare Function GETPAR Lib "chrnob_32.dll" (ByRef I As Short) As Short
	''' <summary>
	''' A closed form is disposed and cannot be shown again, so a new DEAER_0 is created both when
	''' none exists and when the old one is disposed.
	''' </summary>
	Sub deaer_up()
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.DEAER_0. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		If MainForm.CBStatic.DEAER_0 Is Nothing Then
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.DEAER_0. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.DEAER_0 = New DEAER_0
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.DEAER_0. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		ElseIf MainForm.CBStatic.DEAER_0.IsDisposed Then 
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.DEAER_0. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.DEAER_0 = New DEAER_0
		End If
		' ShowForm shows the form modeless. WindowState and Size are set after it on every
		' call, so a minimized window is restored and any user resizing is reset to 207 by 237.
		VB6.ShowForm(MainForm.CBStatic.DEAER_0, VB6.FormShowConstants.Modeless, Nothing)
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.DEAER_0. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.DEAER_0.WindowState = System.Windows.Forms.FormWindowState.Normal
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.DEAER_0. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.DEAER_0.Size = New System.Drawing.Size(207, 237)
	End Sub
	
	''' <summary>
	''' Until alarms_loaded is set, only DOALAR and the sound check run. After that, each call also
	''' refreshes the list labels and their colours, the count texts, and the form icon while the
	''' form is minimized.
	''' </summary>
	Sub DISP_ALARMS()
		' FixedLengthString keeps Value padded to 35 characters, so assigning "" gives 35 spaces.
		' Each alarm label therefore receives the full padded width.
		Dim lp As New VB6.FixedLengthString(35)
		' J changes meaning: the colour state in the first branch, the -2 index while the list is
		' drawn, then the colour state again.
		Dim J As Short
		'*******************************************************************************
		If Not alarms_loaded Then
			' In this mode only the library state and the sound are updated; no list label is
			' touched.
			DOALAR()
			'this is the current color state
			J = ALARMS_COLR(0)
			' Any nonzero result counts, not just 1. With Option Strict Off, the Short is tested
			' as a Boolean.
			If J Then
				ALARM_VOL = 1
			End If
			If ALARM_VOL = 1 Then
				If Not ALARM_SILENCE Then
					ControlSoundPlayback(0, "play", alarm_filename)
				End If
				' ALARM_VOL moves to 2 even when ALARM_SILENCE is set, so lifting the silence
				' later does not replay this alarm. The sound starts again only on a pass where
				' ALARMS_COLR(0) is nonzero or ALARM_VOL has been set back to 1.
				ALARM_VOL = 2
			End If
		Else
			'put list count in label 2
			'J gives furthest line in used with active color
			Dim I As Short
			' This is read before DOALAR runs, so the MAX LIST text and the loop bound below come
			' from the list as it stood before this update. J, shown as ALARMS IN, is read after
			' the update.
			I = ALARMS_COLR(-1)
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.ALARMS.Label2.Text = "MAX LIST = " & Str(I)
			' This runs between the count read and the -2 index read, so J reflects the updated
			' list while the loop bound does not.
			DOALAR()
			'first time get maxline the second Get list INDEX
			J = ALARMS_COLR(-2)
			'UPGRADE_WARNING: Couldn't resolve default property of object lp.Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			lp.Value = ""
			Dim aly_vol As Short
			' -1 equals VB's True, so the later test "aly_vol And ALARM_VOL <> 0" is a bitwise And
			' of -1 with either -1 or 0 and acts as a logical And; the comparison binds tighter
			' than And there. Once a line sets aly_vol to 0, the test stays false for the rest of
			' this call.
			aly_vol = -1
			For I = 0 To I - 1
				Dim X As Short
				' With a 1-based line number, ALARMS_COLR gives that line's colour code. QBColor
				' accepts only 0 to 15 and raises an ArgumentException for anything else, which
				' would propagate out of DISP_ALARMS.
				X = ALARMS_COLR(I + 1)
				'UPGRADE_WARNING: Couldn't resolve default property of object lp.Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				lp.Value = ""
				'UPGRADE_WARNING: Couldn't resolve default property of object lp.Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				ALARMS_GET(lp.Value, I + 1)
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Label1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.ALARMS.Label1(I).Text = lp.Value
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Label1().ForeColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.ALARMS.Label1(I).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(X))
				' Only lines with an index below J count, that is, the first J lines of the list.
				' A single colour code 0 among them clears aly_vol, which selects Image1(0)
				' instead of Image1(1) for the minimized form icon.
				If I < J And X = 0 Then
					aly_vol = 0
				End If
			Next 
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.ALARMS.Label3.Text = "ALARMS IN = " & Str(J) & "   V=" & Str(ALARM_VOL)
			'end of online
			'if change to alm then start alarm sound if enabled make real alarms new state
			J = ALARMS_COLR(0)
			' J is overwritten here with the colour state, so the ALARMS IN text above has to stay
			' before this line.
			If J Then
				ALARM_VOL = 1
			End If
			If ALARM_VOL = 1 Then
				If Not ALARM_SILENCE Then
					ControlSoundPlayback(0, "play", alarm_filename)
				End If
				' Same rule as in the first branch: ALARM_VOL reaches 2 whether or not the sound
				' was played.
				ALARM_VOL = 2
			End If
			'update the picture icon
			If Not ALARM_SILENCE Then
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Picture1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.ALARMS.Picture1(0).Visible = False
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Picture1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.ALARMS.Picture1(1).Visible = True
			ElseIf aly_vol And ALARM_VOL <> 0 Then 
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Picture1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.ALARMS.Picture1(1).Visible = True
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Picture1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.ALARMS.Picture1(0).Visible = False
			Else
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Picture1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.ALARMS.Picture1(0).Visible = True
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Picture1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.ALARMS.Picture1(1).Visible = False
			End If
			'put picture icon in form icon if minimized
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.WindowState. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			If MainForm.CBStatic.ALARMS.WindowState = System.Windows.Forms.FormWindowState.Minimized Then
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.ALARMS.Picture1(1).Visible = False
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.ALARMS.Picture1(0).Visible = False
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				If aly_vol And ALARM_VOL <> 0 Then
					'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Image1().Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
					'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Icon. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
					If Not MainForm.CBStatic.ALARMS.Tag Is MainForm.CBStatic.ALARMS.Image1(1).Image Then
						' This is reached only while the form is minimized, aly_vol is still -1
						' and ALARM_VOL is nonzero. In that case Image1(1) becomes the form icon.
						Dim X As Bitmap
						'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Image1().Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
						X = New Bitmap(MainForm.CBStatic.ALARMS.Image1(1).Image)
						' If the bitmap cannot be turned into an icon, the form's Icon is cleared
						' rather than letting the exception escape the display refresh.
						Try 
							' GetHicon creates an unmanaged icon handle from the bitmap copy. The
							' form icon built from it is usable only while that handle exists.
							Dim Y As IntPtr = X.GetHicon
							'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Icon. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
							MainForm.CBStatic.ALARMS.Icon = System.Drawing.Icon.FromHandle(Y)
							MainForm.CBStatic.ALARMS.Tag = MainForm.CBStatic.ALARMS.Image1(1).Image
							' Clearing Y only drops the local copy. The form's Icon still refers
							' to the handle created by GetHicon, and Icon.FromHandle does not take
							' ownership of it.
							Y = IntPtr.Zero
						Catch ex As Exception
							'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Icon. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
							MainForm.CBStatic.ALARMS.Icon = Nothing
						End Try
					End If
				Else
					'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Image1().Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
					'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Icon. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
					If Not MainForm.CBStatic.ALARMS.Tag Is MainForm.CBStatic.ALARMS.Image1(0).Image Then
						' Otherwise Image1(0) becomes the form icon, with the same handle rules as
						' above.
						Dim fm As Bitmap
						'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Image1().Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
						fm = New Bitmap(MainForm.CBStatic.ALARMS.Image1(0).Image)
						Try 
							Dim hic As IntPtr = fm.GetHicon
							'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Icon. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
							MainForm.CBStatic.ALARMS.Icon = System.Drawing.Icon.FromHandle(hic)
							MainForm.CBStatic.ALARMS.Tag = MainForm.CBStatic.ALARMS.Image1(0).Image
							' As above, this clears only the local variable; the handle stays with
							' the form's Icon.
							hic = IntPtr.Zero
						Catch ex As Exception
							'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.ALARMS.Icon. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
							MainForm.CBStatic.ALARMS.Icon = Nothing
						End Try
					End If
				End If
			End If
		End If
	End Sub
	
	''' <summary>
	''' Fills five labels from CHNGET items 1 to 5. The label array is now 0-based, hence I + 1.
	''' With "$####0.0", 1234.56 shows as $1234.6 and 0.04 as $0.0.
	''' </summary>
	Sub disp_budget_change()
		Dim X As Single
		Dim I As Short
		For I = 0 To 4
			' X is passed ByRef, so it is reset on each pass; whatever value the DLL leaves in it
			' would otherwise become the next call's input.
			X = 1.5
			'UPGRADE_WARNING: Couldn't resolve default property of object budget_change.Label1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Lower bound of collection budget_change.Label1 has changed from 1 to 0. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="0F1C9BE2-17BC-4527-BA54-8D996BA06F07"'
			MainForm.CBStatic.budget_change.Label1(I).Text = VB6.Format(CHNGET(X, I + 1), "$####0.0")
			GETPAR(3)
		Next 
	End Sub
	
	''' <summary>
	''' Label5(0) and Label5(1) form a pair: exactly one is light red (QBColor 12) and the other red
	''' (QBColor 4). The "##0.0%" format multiplies by 100, so a GETBYS(2) of 0.375 shows as 37.5%.
	''' </summary>
	Sub DISP_BYPASS_0()
		Dim X As Single
		Dim I As Short
		' This is an exact Single comparison: only a value of exactly 1 lights Label5(0). Anything
		' else, including 0.999, lights Label5(1).
		If GETBYS(0) = 1 Then
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label5().ForeColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label5. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.bypass_0.Label5(0).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label5(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label5().ForeColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label5. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.bypass_0.Label5(1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
		Else
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label5(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label5().ForeColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label5. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.bypass_0.Label5(0).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label5().ForeColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label5. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.bypass_0.Label5(1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
		End If
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label2. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label2(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.bypass_0.Label2(0).Text = PRESSOUT2(GETBYS(3))
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label2. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label2(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.bypass_0.Label2(1).Text = FLOWOUT1(GETBYS(1))
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label2. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.bypass_0.Label2(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.bypass_0.Label2(2).Text = VB6.Format(GETBYS(2), "##0.0%")
	End Sub
	
	''' <summary>
	''' The loop runs for I = 0 and 2, giving X = 6 and 7. Item 6 drives Label4(0) and (1), and item
	''' 7 drives Label4(2) and (3), so Label4 needs at least four elements. I / 2 is a Double,
	''' converted back to Short because Option Strict is Off.
	''' </summary>
	Sub DISP_CNDSR_0()
		Dim X As Short
		Dim I As Short
		'UPGRADE_WARNING: Couldn't resolve default property of object i. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		For I = 0 To 2 Step 2
			'UPGRADE_WARNING: Couldn't resolve default property of object X. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object i. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			X = 6 + I / 2
			' Only a value above 0.5 lights the even label; exactly 0.5 falls to the Else branch.
			If GETCND(X) > 0.5 Then
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label4(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object i. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label4().ForeColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label4. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object i. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.CNDSR_0.Label4(I).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
				'UPGRADE_WARNING: Couldn't resolve default property of object i. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label4(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label4().ForeColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label4. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.CNDSR_0.Label4(I + 1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
			Else
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label4(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object i. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label4().ForeColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label4. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.CNDSR_0.Label4(I).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label4(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object i. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label4().ForeColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label4. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.CNDSR_0.Label4(I + 1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
			End If
		Next 
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label3(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label3. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.CNDSR_0.Label3(0).Text = FLOWOUT3(GETCND(23))
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label10(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label10. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.CNDSR_0.Label10(0).Text = PRESSOUT3(GETCND(0))
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label10(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label10. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.CNDSR_0.Label10(1).Text = TEMPOUT(GETCND(1))
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label10(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label10. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.CNDSR_0.Label10(2).Text = TEMPOUT(GETCND(4))
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label10(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.CNDSR_0.Label10. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.CNDSR_0.Label10(3).Text = TEMPOUT(GETCND(5))
	End Sub
	
	Sub DISP_CNDSR_v()
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label10(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label10. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.cndsr_v.Label10(0).Text = PRESSOUT3(GETCND(0))
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label10(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label10. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.cndsr_v.Label10(1).Text = TEMPOUT(GETCND(1))
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label10(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label10. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.cndsr_v.Label10(2).Text = FLOWOUT1(GETCND(29))
		' Exactly 0.5 is not above the threshold, so it lights Label4(19).
		If GETCND(21) > 0.5 Then
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.cndsr_v.Label4(18).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.cndsr_v.Label4(19).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
		Else
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.cndsr_v.Label4(18).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.cndsr_v.Label4(19).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
		End If
		' This test is the reverse of the one above: a value below 0.5 lights Label4(20), and 0.5
		' or more, including exactly 0.5, lights Label4(21).
		If GETCND(22) < 0.5 Then
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.cndsr_v.Label4(20).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.cndsr_v.Label4(21).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
		Else
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.cndsr_v.Label4(20).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.cndsr_v.Label4. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			MainForm.CBStatic.cndsr_v.Label4(21).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
		End If
	End Sub
	
	''' <summary>
	''' flow is written only by GETDAR through its ByRef X parameter. Each label takes the value
	''' from the call just before it; the display uses flow, not the returned value.
	''' </summary>
	Sub DISP_COND_MAKEUP()
		Dim flow As Single
		Dim stat, tpl As Short
		' The "%" format multiplies by 100, so a value of 0.5 displays as 50.0%.
		stat = GETDAR(flow, 24)
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Label7(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Label7. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.COND_MAKEUP.Label7(2).Text = VB6.Format(flow, "##0.0%")
		stat = GETDAR(flow, 25)
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Label7(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Label7. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.COND_MAKEUP.Label7(3).Text = VB6.Format(flow, "##0.0%")
		stat = GETDAR(flow, 28)
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Label7(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Label7. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.COND_MAKEUP.Label7(4).Text = VB6.Format(flow, "##0.0%")
		stat = GETDAR(flow, 29)
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Label7(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Label7. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.COND_MAKEUP.Label7(5).Text = VB6.Format(flow, "##0.0%")
		stat = GETDAR(flow, 20)
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Label7(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Label7. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.COND_MAKEUP.Label7(0).Text = FLOWOUT3(flow)
		stat = GETDAR(flow, 21)
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Label7(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Label7. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		MainForm.CBStatic.COND_MAKEUP.Label7(1).Text = FLOWOUT3(flow)
		' The threshold below tests flow as written by this call for item 22, not tpl. The next
		' call, for item 23, overwrites flow, so this test must stay between the two calls.
		tpl = GETDAR(flow, 22)
		' Image.Equals compares references here, so a check is true only when the same Image
		' object is already assigned, and the images are reassigned only on a change. Each branch
		' checks the slot that differs between the two states: slot 1 holds Image1(1) only above
		' 0.5, and slot 0 holds Image1(2) only in the other state. When flow is 0.5 or less and
		' valu(6) is not 0, the images are left as they were.
		If flow > 0.5 Then
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image2(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image2().Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image2. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1().Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			If Not MainForm.CBStatic.COND_MAKEUP.Image2(1).Image.Equals(MainForm.CBStatic.COND_MAKEUP.Image1(1).Image) Then
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image2(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image2(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.COND_MAKEUP.Image2(0).Image = MainForm.CBStatic.COND_MAKEUP.Image1(0).Image
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.COND_MAKEUP.Image2(1).Image = MainForm.CBStatic.COND_MAKEUP.Image1(1).Image
			End If
		ElseIf valu(6) = 0 Then 
			'this is the actual value from table look not tpl which can equal the latest calculation
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image2(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image2().Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image2. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1().Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			If Not MainForm.CBStatic.COND_MAKEUP.Image2(0).Image.Equals(MainForm.CBStatic.COND_MAKEUP.Image1(2).Image) Then
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image2(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image2(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.COND_MAKEUP.Image2(0).Image = MainForm.CBStatic.COND_MAKEUP.Image1(2).Image
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.COND_MAKEUP.Image2(1).Image = MainForm.CBStatic.COND_MAKEUP.Image1(0).Image
			End If
		End If
		' Same rule as for item 22 and Image2, applied to item 23 and Image3.
		tpl = GETDAR(flow, 23)
		If flow > 0.5 Then
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image3(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image3().Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image3. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1().Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			If Not MainForm.CBStatic.COND_MAKEUP.Image3(1).Image.Equals(MainForm.CBStatic.COND_MAKEUP.Image1(1).Image) Then
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image3(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image3(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.COND_MAKEUP.Image3(0).Image = MainForm.CBStatic.COND_MAKEUP.Image1(0).Image
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.COND_MAKEUP.Image3(1).Image = MainForm.CBStatic.COND_MAKEUP.Image1(1).Image
			End If
		ElseIf valu(6) = 0 Then 
			'this is the actual value from table not tpl which can equal the latest calculation
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image3(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image3().Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image3. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1().Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			If Not MainForm.CBStatic.COND_MAKEUP.Image3(0).Image.Equals(MainForm.CBStatic.COND_MAKEUP.Image1(2).Image) Then
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image3(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image3(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.COND_MAKEUP.Image3(0).Image = MainForm.CBStatic.COND_MAKEUP.Image1(2).Image
				'UPGRADE_WARNING: Couldn't resolve default property of object MainForm.CBStatic.COND_MAKEUP.Image1(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
				MainForm.CBStatic.COND_MAKEUP.Image3(1).Image = MainForm.CBStatic.COND_MAKEUP.Image1(0).Image
			End If
		End If
	End Sub
End Module
