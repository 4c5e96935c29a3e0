' Refreshes the turbine-control panel from simulator readings and opens the program's secondary
' windows. disp_turb_sc reads one quantity at a time from GETTRB by setting a selector number. It
' turns each reading into light colors, relay pictures, formatted text and gauge positions, and
' sets SCOPE_RATE and the panel's Timer1 from the generator reading and SCOPE_ON. GET_FAST_PARMS
' copies reactor values into module state and adds to the running AVGRAT and AVGERR sums, which
' restart whenever timsho is 1. Most window routines create a form once, keep it in a
' MainForm.CBStatic field, recreate it after disposal and show it modeless at a fixed size.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Module PROCMDI
	
	''' <summary>
	''' Set by disp_turb_sc to the generator call's return times SCOPE_ON, so it is zero whenever
	''' SCOPE_ON is zero; a zero value also stops the panel's Timer1.
	''' </summary>
	Public SCOPE_RATE As Short 'SCOPE RATE FOR 100% == 1 MINUTE ON SCOPE
	''' <summary>
	''' Multiplier for the scope rate; when it is 1 but the rate still comes out zero, the gauge is
	''' parked at 25 rather than 80.
	''' </summary>
	Public SCOPE_ON As Short
	''' <summary>
	''' RXRATE and RXERR hold the latest readings from GET_FAST_PARMS, and each call adds them into
	''' AVGRAT or AVGERR.
	''' </summary>
	Private RXRATE As Single
	Private RXERR As Single
	''' <summary>
	''' Refreshed from GETMK on each GET_FAST_PARMS call.
	''' </summary>
	Private MKVALUE As Single

    ''' <summary>
    ''' Reads turbine quantities in a fixed sequence, setting the selector K before each GETTRB
    ''' call, and repaints the controls. Lit state is QBColor 12 (light red) and unlit is QBColor 4
    ''' (red). Most color writes compare first, so a property is only written when its state flips.
    ''' </summary>
    Public Sub disp_turb_sc()
        Dim E As Short
        Dim PTHG, PTHR As Single
        Dim X As Single
        Dim K, J As Short
        Dim AUOUT1 As Short
        Dim RATE As Short

        'DISPLAY MSR VENTS
        X = 0
        K = 0 'FOR TURBINE
        ' A nonzero return for selector 0 brightens Label3(0) and dims Label3(1), and zero does
        ' the reverse, so exactly one of the pair is bright.
        If GETTRB(X, K) Then
            MainForm.CBStatic.turbine_s_ctrl.Label3(0).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
            MainForm.CBStatic.turbine_s_ctrl.Label3(1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
        Else
            MainForm.CBStatic.turbine_s_ctrl.Label3(0).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
            MainForm.CBStatic.turbine_s_ctrl.Label3(1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
        End If
        K = 4 'FEED WATER LEVEL
        E = GETTRB(PTHG, K)
        ' Lights the one 900-wide band that holds PTHG; band J covers values above (J-1)*900 up to
        ' J*900. PTHG 1500 lights Label4(2) and 0 lights Label4(0); above 3600, or at -900 and
        ' below, no band is lit.
        For J = 0 To 4
            If PTHG <= J * 900 And PTHG > (J - 1) * 900 Then
                If System.Drawing.ColorTranslator.ToOle(MainForm.CBStatic.turbine_s_ctrl.Label4(J).BackColor) <> QBColor(12) Then MainForm.CBStatic.turbine_s_ctrl.Label4(J).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
            Else
                If System.Drawing.ColorTranslator.ToOle(MainForm.CBStatic.turbine_s_ctrl.Label4(J).BackColor) <> QBColor(4) Then MainForm.CBStatic.turbine_s_ctrl.Label4(J).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
            End If
        Next J
        MainForm.CBStatic.turbine_s_ctrl.Label1(5).Text = VB6.Format(PTHG, "###0.0")
        'TRIP RELAY
        X = 0
        K = 5
        If GETTRB(X, K) Then
            ' Image2(0) and Image2(1) form a pair, with one showing Image1(1) and the other
            ' Image1(0). Only the side that should carry Image1(1) is checked, and both are
            ' reassigned when it does not.
            If MainForm.CBStatic.turbine_s_ctrl.Image2(0).Image.Equals(MainForm.CBStatic.turbine_s_ctrl.Image1(1).Image) = False Then
                MainForm.CBStatic.turbine_s_ctrl.Image2(0).Image = MainForm.CBStatic.turbine_s_ctrl.Image1(1).Image
                MainForm.CBStatic.turbine_s_ctrl.Image2(1).Image = MainForm.CBStatic.turbine_s_ctrl.Image1(0).Image
            End If
        Else
            If MainForm.CBStatic.turbine_s_ctrl.Image2(1).Image.Equals(MainForm.CBStatic.turbine_s_ctrl.Image1(1).Image) = False Then
                MainForm.CBStatic.turbine_s_ctrl.Image2(1).Image = MainForm.CBStatic.turbine_s_ctrl.Image1(1).Image
                MainForm.CBStatic.turbine_s_ctrl.Image2(0).Image = MainForm.CBStatic.turbine_s_ctrl.Image1(0).Image
            End If
        End If

        'TURBINE TRIP RLY ?
        X = 0
        K = 6
        ' Same paired-picture swap as the trip relay above, using Image3 and selector 6.
        If GETTRB(X, K) Then
            If MainForm.CBStatic.turbine_s_ctrl.Image3(0).Image.Equals(MainForm.CBStatic.turbine_s_ctrl.Image1(1).Image) = False Then
                MainForm.CBStatic.turbine_s_ctrl.Image3(0).Image = MainForm.CBStatic.turbine_s_ctrl.Image1(1).Image
                MainForm.CBStatic.turbine_s_ctrl.Image3(1).Image = MainForm.CBStatic.turbine_s_ctrl.Image1(0).Image
            End If
        Else
            If MainForm.CBStatic.turbine_s_ctrl.Image3(1).Image.Equals(MainForm.CBStatic.turbine_s_ctrl.Image1(1).Image) = False Then
                MainForm.CBStatic.turbine_s_ctrl.Image3(1).Image = MainForm.CBStatic.turbine_s_ctrl.Image1(1).Image
                MainForm.CBStatic.turbine_s_ctrl.Image3(0).Image = MainForm.CBStatic.turbine_s_ctrl.Image1(0).Image
            End If
        End If

        'TURBINE "ON LINE"
        X = 0
        K = 8
        If GETTRB(X, K) Then
            If System.Drawing.ColorTranslator.ToOle(MainForm.CBStatic.turbine_s_ctrl.Label7.BackColor) <> QBColor(12) Then MainForm.CBStatic.turbine_s_ctrl.Label7.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
        Else
            If System.Drawing.ColorTranslator.ToOle(MainForm.CBStatic.turbine_s_ctrl.Label7.BackColor) <> QBColor(4) Then MainForm.CBStatic.turbine_s_ctrl.Label7.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
        End If
        'TURBINE AUTOMATIC OVERSPEED LIGHTS
        K = 21
        ' GETTRB's return minus one picks which of the three Label6 lights is on. A return of 1
        ' lights Label6(0) and 3 lights Label6(2); 0, or anything above 3, leaves all three dark.
        AUOUT1 = GETTRB(PTHG, K) - 1
        For J = 0 To 2
            If J = AUOUT1 Then
                If System.Drawing.ColorTranslator.ToOle(MainForm.CBStatic.turbine_s_ctrl.Label6(J).BackColor) <> QBColor(12) Then MainForm.CBStatic.turbine_s_ctrl.Label6(J).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
            Else
                If System.Drawing.ColorTranslator.ToOle(MainForm.CBStatic.turbine_s_ctrl.Label6(J).BackColor) <> QBColor(4) Then MainForm.CBStatic.turbine_s_ctrl.Label6(J).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
            End If
        Next J
        'TGEN MWATTS
        K = 9
        E = GETTRB(PTHG, K)
        MainForm.CBStatic.turbine_s_ctrl.Label1(0).Text = VB6.Format(PTHG, "###0.0")
        'RATE IN DIGITAL VALUE TO BE SENT TO SCOPE
        SCOPE_RATE = E * SCOPE_ON
        ' IF SCOPE ON PUT WATT SCALE ON SCOPE ALSO FINE

        If SCOPE_RATE = 0 Then
            ' Reached when the generator call returned zero or SCOPE_ON is zero. SCOPE_ON 1 parks
            ' the gauge at 25 and any other value at 80, and Timer1 is stopped.
            If SCOPE_ON = 1 Then RATE = 25 Else RATE = 80
            If MainForm.CBStatic.turbine_s_ctrl._Gauge1_2.Value <> RATE Then MainForm.CBStatic.turbine_s_ctrl._Gauge1_2.Value = RATE
            MainForm.CBStatic.turbine_s_ctrl.Timer1.Enabled = False
        Else
            ' A nonzero rate runs Timer1 every 100 ms instead.
            MainForm.CBStatic.turbine_s_ctrl.Timer1.Enabled = True
            MainForm.CBStatic.turbine_s_ctrl.Timer1.Interval = 100
        End If

        'TURBINE LOAD LEVER CONTROLM KNOB %
        K = 1
        E = GETTRB(PTHG, K)
        MainForm.CBStatic.turbine_s_ctrl.Label1(9).Text = VB6.Format(PTHG, "##0.0%")
        'TURBINE LOAD LIMIT LEVER CONTROLM KNOB %
        K = 2
        E = GETTRB(PTHR, K)
        MainForm.CBStatic.turbine_s_ctrl.Label1(10).Text = VB6.Format(PTHR, "##0.0%")
        'NOW FIGURE RED AND GREEN LED ON MECHANICAL HYD CONSOLE
        If E = 1 Then
            ' E is the return of the selector-2 call. E = 1 shows the load lever percentage (PTHG
            ' from selector 1) in Label1(1) with Label1(3) lit; otherwise the limit lever
            ' percentage (PTHR) is shown with Label1(4) lit.
            MainForm.CBStatic.turbine_s_ctrl.Label1(3).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
            MainForm.CBStatic.turbine_s_ctrl.Label1(4).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
            MainForm.CBStatic.turbine_s_ctrl.Label1(1).Text = VB6.Format(PTHG, "##0.0%")
        Else
            MainForm.CBStatic.turbine_s_ctrl.Label1(3).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
            MainForm.CBStatic.turbine_s_ctrl.Label1(4).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
            MainForm.CBStatic.turbine_s_ctrl.Label1(1).Text = VB6.Format(PTHR, "##0.0%")
        End If
        'TURBINE WATT %
        K = 15
        E = GETTRB(PTHG, K)
        MainForm.CBStatic.turbine_s_ctrl.Label1(11).Text = VB6.Format(PTHG, "##0.0")
        'DISPLAY TURBINE CON DENSATER STUFF

        MainForm.CBStatic.turbine_s_ctrl.Label1(12).Text = PRESSOUT2(GETDRM(0))
        K = 3
        E = GETTRB(PTHG, K)
        ' While TEXT1_turbn_lc_ACTIVE is set, only the colors change to white on blue and the box
        ' text is left as it is. Otherwise the box shows black on white with the selector-3
        ' reading formatted by PRESSOUT2.
        If Not TEXT1_turbn_lc_ACTIVE Then
            MainForm.CBStatic.turbine_s_ctrl.Text1.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
            MainForm.CBStatic.turbine_s_ctrl.Text1.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            MainForm.CBStatic.turbine_s_ctrl.Text1.Text = PRESSOUT2(PTHG)
        Else
            MainForm.CBStatic.turbine_s_ctrl.Text1.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            MainForm.CBStatic.turbine_s_ctrl.Text1.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(1))
        End If
        K = 16
        E = GETTRB(PTHG, K)
        MainForm.CBStatic.turbine_s_ctrl._Gauge1_0.Max = 100
        MainForm.CBStatic.turbine_s_ctrl._Gauge1_0.Min = 0
        ' Selector 16 drives two 0–100 gauges as one split scale. Negative readings pull _Gauge1_0
        ' down from 100 with _Gauge1_1 at 0, and positive ones fill _Gauge1_1 with _Gauge1_0 held
        ' full. The factor 100*0.0254/0.2 equals 12.7 per unit, and the added 0.5 rounds before
        ' Int.
        If PTHG < 0 Then
            ' Example: PTHG -2 gives 12.7*-2+100.5 = 75.1, shown as 75; PTHG -10 gives -26.5,
            ' which clamps to 0.
            PTHR = 100 * PTHG * 0.0254 / 0.2 + 100 + 0.5
            If PTHR > MainForm.CBStatic.turbine_s_ctrl._Gauge1_0.Max Then
                PTHR = MainForm.CBStatic.turbine_s_ctrl._Gauge1_0.Max
            ElseIf PTHR < MainForm.CBStatic.turbine_s_ctrl._Gauge1_0.Min Then
                PTHR = MainForm.CBStatic.turbine_s_ctrl._Gauge1_0.Min
            End If
            MainForm.CBStatic.turbine_s_ctrl._Gauge1_0.Value = Int(PTHR)
            MainForm.CBStatic.turbine_s_ctrl._Gauge1_1.Value = 0
        Else
            ' Example: PTHG 3 gives 38.6, shown as 38; PTHG 8 gives 102.1, which clamps to 100.
            PTHR = 100 * PTHG * 0.0254 / 0.2 + 0.5
            If PTHR > MainForm.CBStatic.turbine_s_ctrl._Gauge1_0.Max Then
                PTHR = MainForm.CBStatic.turbine_s_ctrl._Gauge1_0.Max
            ElseIf PTHR < MainForm.CBStatic.turbine_s_ctrl._Gauge1_0.Min Then
                PTHR = MainForm.CBStatic.turbine_s_ctrl._Gauge1_0.Min
            End If
            MainForm.CBStatic.turbine_s_ctrl._Gauge1_1.Value = Int(PTHR)
            MainForm.CBStatic.turbine_s_ctrl._Gauge1_0.Value = 100
        End If
        K = 41
        E = GETTRB(PTHG, K)
        MainForm.CBStatic.turbine_s_ctrl._Gauge2_0.Max = 200
        MainForm.CBStatic.turbine_s_ctrl._Gauge2_0.Min = 0
        ' Scales the selector-41 reading by 100 with rounding onto a 0–200 gauge. For example,
        ' 1.234 becomes 123.9 and is shown as 123, and anything past 2 clamps to 200. PTHG is
        ' overwritten here, so it no longer holds the raw reading afterwards.
        PTHG = 100 * PTHG + 0.5
        If PTHG > MainForm.CBStatic.turbine_s_ctrl._Gauge2_0.Max Then
            PTHG = MainForm.CBStatic.turbine_s_ctrl._Gauge2_0.Max
        ElseIf PTHG < MainForm.CBStatic.turbine_s_ctrl._Gauge2_0.Min Then
            PTHG = MainForm.CBStatic.turbine_s_ctrl._Gauge2_0.Min
        End If
        MainForm.CBStatic.turbine_s_ctrl._Gauge2_0.Value = Int(PTHG)
    End Sub

    ''' <summary>
    ''' Opens a new balance sheet window, then minimizes and disables MainForm and the ALARMS form.
    ''' It sets PAUSE_account_TIMER to -1 and leaves the wait cursor on CBStatic; nothing in this
    ''' routine restores them.
    ''' </summary>
    Public Sub display_budget_screen()
        Call BALANCE_UP()
        MainForm.CBStatic.Cursor = System.Windows.Forms.Cursors.WaitCursor
        'NOTE THAT BUDGET_UP SCREEN IS INVOKED BUT IT INVOKES BALANCE_UP SCREEN THAT PUTS IT UP INSTEAD
        'THIS IS DONE SO THAT WHEN BUDGET UP IS CLOSED IT DOES NOT CAUSE TERMINATION AND LET BALANCE SHEET
        'CONTROL TERMINATION BY DOING TERMINATE OTHER THAN WHEN BUDGET SCREEN IS CLOSED.
        PAUSE_account_TIMER = -1
        ' Must be read before the next line minimizes MainForm; read afterwards, it would always
        ' record Minimized.
        MAIN_STATE = CShort(MainForm.WindowState)
        MainForm.WindowState = System.Windows.Forms.FormWindowState.Minimized
        MainForm.Enabled = False
        MainForm.CBStatic.ALARMS.WindowState = System.Windows.Forms.FormWindowState.Minimized
        MainForm.CBStatic.ALARMS.Enabled = False
    End Sub
    ''' <summary>
    ''' Reuses the cached feedHTR_0 unless it is missing or disposed, because a closed form cannot
    ''' be shown again. It then shows the form modeless, restores it from minimized and forces a
    ''' fixed size. feed_up, major_sum_up, reactor_up and scemat_up follow the same pattern, each
    ''' with its own form and size.
    ''' </summary>
    Public Sub Feed_h_up()
		If MainForm.CBStatic.feedHTR_0 Is Nothing Then
			MainForm.CBStatic.feedHTR_0 = New feedHTR_0()
		ElseIf MainForm.CBStatic.feedHTR_0.IsDisposed Then
            MainForm.CBStatic.feedHTR_0 = New feedHTR_0()
        End If
        VB6.ShowForm(MainForm.CBStatic.feedHTR_0, VB6.FormShowConstants.Modeless, Nothing)
        MainForm.CBStatic.feedHTR_0.WindowState = System.Windows.Forms.FormWindowState.Normal
        MainForm.CBStatic.feedHTR_0.Size = New System.Drawing.Size(282, 292)
    End Sub
    ''' <summary>
    ''' Same create-or-reuse pattern as Feed_h_up, applied to feedsys_0.
    ''' </summary>
    Public Sub feed_up()
		If MainForm.CBStatic.feedsys_0 Is Nothing Then
			MainForm.CBStatic.feedsys_0 = New feedsys_0()
        ElseIf MainForm.CBStatic.feedsys_0.IsDisposed Then
            MainForm.CBStatic.feedsys_0 = New feedsys_0()
        End If
        VB6.ShowForm(MainForm.CBStatic.feedsys_0, VB6.FormShowConstants.Modeless, Nothing)
        MainForm.CBStatic.feedsys_0.WindowState = System.Windows.Forms.FormWindowState.Normal
        MainForm.CBStatic.feedsys_0.Size = New System.Drawing.Size(279, 292)
    End Sub
    ''' <summary>
    ''' Refreshes module values from the getter calls and accumulates the averages. When timsho is
    ''' 1, AVGRAT and AVGERR are cleared before this call's values are added, so that call starts a
    ''' new sum.
    ''' </summary>
    Public Sub GET_FAST_PARMS()
        Dim I, K As Short
        MKVALUE = GETMK()
        XEN = GETXE(1)
        IOD = GETXE(2)

        FLX = GETFLX()
        GETTHR(THRZONE(0))
        RXRATE = GETRAT(2)
        RXERR = GETERR()
        'NOW COMPUTE AVERAGE VALUES FOR DISPLAY
        If timsho = 1 Then
            AVGRAT = 0
            AVGERR = 0
        End If
        AVGRAT = AVGRAT + RXRATE
        ' The error is divided by flux, with 1e-9 added to FLX, so zero flux gives a very large
        ' term instead of a division by zero.
        AVGERR = AVGERR + RXERR / (FLX + 0.000000001)
        ' Copies a 5 by 5 grid of GETPRF values into PROFIL, using indices 0 to 4 on both axes.
        For I = 0 To 4
            For K = 0 To 4
                PROFIL(I, K) = GETPRF(I, K)
            Next K
        Next I

    End Sub


    Sub major_sum_up()
        If MainForm.CBStatic.major_sum Is Nothing Then
            MainForm.CBStatic.major_sum = New major_sum()
        ElseIf MainForm.CBStatic.major_sum.IsDisposed Then
            MainForm.CBStatic.major_sum = New major_sum()
        End If
        VB6.ShowForm(MainForm.CBStatic.major_sum, VB6.FormShowConstants.Modeless, Nothing)
        MainForm.CBStatic.major_sum.WindowState = System.Windows.Forms.FormWindowState.Normal
        MainForm.CBStatic.major_sum.Size = New System.Drawing.Size(341, 206)
    End Sub
    ''' <summary>
    ''' Unlike the other openers, this builds a new BALANCE_SHEET on every call and does not keep
    ''' it, so each call opens another window.
    ''' </summary>
    Public Sub BALANCE_UP()
        
        Dim frm As New BALANCE_SHEET
        VB6.ShowForm(frm, VB6.FormShowConstants.Modeless, Nothing)
        frm.WindowState = System.Windows.Forms.FormWindowState.Normal
        frm.Size = New System.Drawing.Size(655, 518)
    End Sub
    Sub reactor_up()
        If MainForm.CBStatic.reactr_0 Is Nothing Then
            MainForm.CBStatic.reactr_0 = New reactr_0()
        ElseIf MainForm.CBStatic.reactr_0.IsDisposed Then
            MainForm.CBStatic.reactr_0 = New reactr_0()
        End If
        VB6.ShowForm(MainForm.CBStatic.reactr_0, VB6.FormShowConstants.Modeless, Nothing)
        MainForm.CBStatic.reactr_0.WindowState = System.Windows.Forms.FormWindowState.Normal
        MainForm.CBStatic.reactr_0.Size = New System.Drawing.Size(281, 293)
    End Sub
    ''' <summary>
    ''' rest_f and save_f share the single cached GETFILE form and differ only in the button
    ''' caption, so calling one while the form is open relabels the same window. The ampersand marks
    ''' the caption's access key.
    ''' </summary>
    Public Sub rest_f()
        If MainForm.CBStatic.GETFILE Is Nothing Then
            MainForm.CBStatic.GETFILE = New GETFILE()
		ElseIf MainForm.CBStatic.GETFILE.IsDisposed Then
            MainForm.CBStatic.GETFILE = New GETFILE()
        End If
        VB6.ShowForm(MainForm.CBStatic.GETFILE, VB6.FormShowConstants.Modeless, Nothing)
        MainForm.CBStatic.GETFILE.WindowState = System.Windows.Forms.FormWindowState.Normal
        MainForm.CBStatic.GETFILE.Size = New System.Drawing.Size(458, 310)
        MainForm.CBStatic.GETFILE.cmdRest_Save.Text = "&Restore"
    End Sub

    ''' <summary>
    ''' Same as rest_f, but labels the shared form's button Save.
    ''' </summary>
    Public Sub save_f()
        If MainForm.CBStatic.GETFILE Is Nothing Then
            MainForm.CBStatic.GETFILE = New GETFILE()
		ElseIf MainForm.CBStatic.GETFILE.IsDisposed Then
            MainForm.CBStatic.GETFILE = New GETFILE()
        End If
        VB6.ShowForm(MainForm.CBStatic.GETFILE, VB6.FormShowConstants.Modeless, Nothing)
        MainForm.CBStatic.GETFILE.WindowState = System.Windows.Forms.FormWindowState.Normal
        MainForm.CBStatic.GETFILE.Size = New System.Drawing.Size(458, 310)
        MainForm.CBStatic.GETFILE.cmdRest_Save.Text = "&Save"
    End Sub

    Sub scemat_up()
        If MainForm.CBStatic.SCEMAT_0 Is Nothing Then
            MainForm.CBStatic.SCEMAT_0 = New SCEMAT_0()
		ElseIf MainForm.CBStatic.SCEMAT_0.IsDisposed Then
            MainForm.CBStatic.SCEMAT_0 = New SCEMAT_0()
        End If
        VB6.ShowForm(MainForm.CBStatic.SCEMAT_0, VB6.FormShowConstants.Modeless, Nothing)
        MainForm.CBStatic.SCEMAT_0.WindowState = System.Windows.Forms.FormWindowState.Normal
        MainForm.CBStatic.SCEMAT_0.Size = New System.Drawing.Size(655, 488)
    End Sub
    Sub stop_alarm_sound()
        Dim cmd As Short
        cmd = 0
        ControlSoundPlayback(cmd, "prev", alarm_filename)

    End Sub

    ''' <summary>
    ''' When blnDoSoonerstyleTrends is set, the SDISPLAY trend window is created if it is missing or
    ''' disposed. A minimized one is closed and rebuilt rather than restored, and one open in any
    ''' other state is left alone. TrendsStatic is handled the same way through DISPLAY_TRENDSV(-1),
    ''' depending on trendsv_loaded.
    ''' </summary>
    Sub trend_up()
        Dim BLN_TRENDS_SHOWING As Object
        If BLN_TRENDS_SHOWING Then GoTo NEW_TREND
        If MainForm.model_timer.blnDoSoonerstyleTrends Then
            If MainForm.CBStatic.STrends Is Nothing Then
                MainForm.CBStatic.STrends = New SDISPLAY()
                MainForm.CBStatic.STrends.Show()
            ElseIf MainForm.CBStatic.STrends.IsDisposed Then
                MainForm.CBStatic.STrends = New SDISPLAY()
                MainForm.CBStatic.STrends.Show()
            ElseIf MainForm.CBStatic.STrends.WindowState = System.Windows.Forms.FormWindowState.Minimized Then
                MainForm.CBStatic.STrends.Close()
                MainForm.CBStatic.STrends = New SDISPLAY()
                MainForm.CBStatic.STrends.Show()
            End If
        End If
        If Not trendsv_loaded Then
            DISPLAY_TRENDSV(-1)
        ElseIf MainForm.TrendsStatic.WindowState = System.Windows.Forms.FormWindowState.Minimized Then
            MainForm.TrendsStatic.Close()
            DISPLAY_TRENDSV(-1)
        End If

NEW_TREND:
    End Sub


End Module
