' Binds the module to functions exported by chrnob_32.dll and keeps module-level arrays, some of
' which CALC_SLOW_PARMS fills from those calls. The other procedures open child forms held on
' MainForm.CBStatic, stop alarms, and decide whether to show a repair report or play clips.
' check_4_malf and CHECK_4_AVI read and change shared flags in GLOBALRX, so what they do depends
' on values other code set there before the call.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Module PROCMDI
	Dim FULTOT As Single
Dim RXSETP As Single
Dim REACTOR_PWR As Single


    Private Const conInterval As Short = 50
    Private Const conIntervalplus As Short = 55

	Declare Function WinExec Lib "Kernel32"  (ByVal lpCmdLine As String, ByVal nCmdShow As Short) As Integer
''' <summary>
''' Every chrnob_32.dll argument is declared ByRef, so the native side receives an address. Passing
''' a literal or expression, as ack_alarms does with ALARST(0, 0), hands it a temporary copy, and
''' anything written back through it is lost.
''' </summary>
Declare Function GTLONG Lib "chrnob_32.dll" (ByRef I As Integer) As Integer
Declare Function SETMAL Lib "chrnob_32.dll" (ByRef n As Short, ByRef id As Short) As Short
Declare Function GETMAL Lib "chrnob_32.dll" (ByRef n As Short, ByRef id As Short) As Short
Declare Function GETPRF Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short) As Single
Declare Function GETMK Lib "chrnob_32.dll" () As Single
Declare Function GETXE Lib "chrnob_32.dll" (ByRef I As Short) As Single
Declare Function GETFLX Lib "chrnob_32.dll" () As Single
Declare Sub GETTHR Lib "chrnob_32.dll" (ByRef lPARAM As Single)
Declare Function GETRUP Lib "chrnob_32.dll" (ByRef lPARAM As Single) As Single

Declare Sub TRIPIT Lib "chrnob_32.dll" (ByRef IVAL As Short, ByRef I As Short)
Declare Sub INITRX Lib "chrnob_32.dll" ()
Declare Sub INITXE Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Single)

Declare Function GETROD Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short) As Single
Declare Sub SETROD Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short, ByRef j As Short, ByRef k As Short)
Declare Function GETFUL Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short) As Single
Declare Sub setful Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short, ByRef j As Short)

Declare Function GETBUN Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short) As Single
Declare Function GETRAT Lib "chrnob_32.dll" (ByRef I As Short) As Single

Declare Function GETMOV Lib "chrnob_32.dll" (ByRef I As Short) As Single

Declare Sub SETSPT Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short)
Declare Function GETSPT Lib "chrnob_32.dll" () As Single
Declare Function GETERR Lib "chrnob_32.dll" () As Single
Declare Sub SETAUT Lib "chrnob_32.dll" (ByRef I As Short)
Declare Function GETAUT Lib "chrnob_32.dll" (ByRef j As Short) As Short
Declare Sub SETPMP Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short)
 
Declare Function GETFLO Lib "chrnob_32.dll" (ByRef I As Short) As Single
Declare Sub GETPMP Lib "chrnob_32.dll" (ByRef lPARAM As Short, ByRef p1 As Single)
Declare Sub GETVLV Lib "chrnob_32.dll" (ByRef lPARAM As Single)
Declare Function GETTRM Lib "chrnob_32.dll" (ByRef I As Short) As Single
Declare Function GETMAX Lib "chrnob_32.dll" (ByRef P As Short, ByRef I As Short) As Short
Declare Sub GETTMP Lib "chrnob_32.dll" (ByRef lPARAM As Object, ByRef p1 As Object)
Declare Sub GETCPR Lib "chrnob_32.dll" (ByRef lPARAM As Object)
Declare Function GETTEM Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short, ByRef D As Short) As Single
Declare Function GETDRM Lib "chrnob_32.dll" (ByRef I As Short) As Single
    Declare Function GETFED Lib "chrnob_32.dll" (ByRef I As Short) As Single

	Declare Function GETCOR Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short, ByRef D As Short) As Single
	Declare Function GETXEF Lib "chrnob_32.dll" () As Short
	Declare Sub XEONOF Lib "chrnob_32.dll" (ByRef I As Short)
	Declare Function GETISO Lib "chrnob_32.dll" (ByRef I As Short, ByRef j As Short) As Single
	Declare Function GTTCOR Lib "chrnob_32.dll" () As Short
	Declare Function SETCND Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short) As Short
	Declare Function IXCLGT Lib "chrnob_32.dll" (ByRef I As Short) As Single
	Declare Function IXCLST Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short) As Short
	Declare Function GETCNT Lib "chrnob_32.dll" (ByRef I As Short) As Integer

	Declare Function RETDAT Lib "chrnob_32.dll" (ByRef lPARAM As Object, ByRef I As Short) As Short
	Declare Function GETTRB Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short) As Short

    Declare Sub GETSDP Lib "chrnob_32.dll" (ByRef j As Short, ByRef lPARAM As Single, ByRef I As Short)
    Declare Sub GETSDC Lib "chrnob_32.dll" (ByRef j As Short, ByRef lPARAM As Single)
    Declare Sub GETECC Lib "chrnob_32.dll" (ByRef id As Short, ByRef I As Short, ByRef j As Short, ByRef lPARAM As Single)
    Declare Sub ALARST Lib "chrnob_32.dll" (ByRef V As Short, ByRef I As Short)
    ''' <summary>
    ''' AnsiBStr with ByRef passes the string as an ANSI BSTR whose reference the native side may
    ''' replace, so GETAVI can hand text back through lp.
    ''' </summary>
    Declare Function GETAVI Lib "chrnob_32.dll" (<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.AnsiBStr)> ByRef lp As String, ByRef n As Short) As Short

    Declare Function GETTXT Lib "chrnob_32.dll" (ByRef I As Short) As Short

    Declare Sub GRINIT Lib "chrnob_32.dll" ()


    Declare Sub GRAPHS Lib "chrnob_32.dll" ()
    Declare Function GETPLT Lib "chrnob_32.dll" () As Short


    ''' <summary>
    ''' A VB bound is the highest index, so each (4, 4) array has 5 by 5 cells indexed 0 to 4, the
    ''' range CALC_SLOW_PARMS walks.
    ''' </summary>
    Dim PROFIL(4, 4) As Single
    Dim FUEL(4, 4) As Single
    Dim PROPWR(4, 4) As Single
    Dim valu(25) As Single 'note: this is defined as start=1 to end = 25
    Dim FULRUP(25) As Single
    Dim chltmp(4, 4) As Single
    Dim CHLQAL(4, 4) As Single
    Dim CHLPRS(4, 4) As Single
    Dim chlrod(4, 4) As Single
    ''' <summary>
    ''' THRZONE has 26 slots, indices 0 to 25, but CALC_SLOW_PARMS averages only indices 0 to 24.
    ''' </summary>
    Dim THRZONE(25) As Single
    Public PMPVLV(12) As Single
    Public CIRPMP(6) As Short
    Public CIRFLO(2) As Single
    Dim SDFLOW(2) As Single
    Dim SDTEMP(2) As Single

Public Sub ack_alarms()
    Dim i As Short
    ' The native reset runs first, then sound channel 0 is stopped and the shared volume is
    ' cleared.
    ALARST(0, 0)
    i = 0
    SOUNDS.ControlSoundPlayback(i, "STOP", GLOBALRX.alarm_filename)
    GLOBALRX.ALARM_VOL = 0
End Sub
Public Sub alarm_up()
    ' The ALARMS form is reused while it is alive and is rebuilt only when it is Nothing or has
    ' been disposed.
    If MainForm.CBStatic.ALARMS Is Nothing Then
        MainForm.CBStatic.ALARMS = New ALARMS
    Else
        If MainForm.CBStatic.ALARMS.IsDisposed Then
            MainForm.CBStatic.ALARMS = New ALARMS
        End If
    End If

    VB6.ShowForm(MainForm.CBStatic.ALARMS, VB6.FormShowConstants.Modeless)
    MainForm.CBStatic.ALARMS.WindowState = System.Windows.Forms.FormWindowState.Normal
    MainForm.CBStatic.ALARMS.Size = New System.Drawing.Size(328, 244)
    ' Mono restores a window that was minimized before it was first shown where its icon was, at
    ' the bottom of the main window: it is moved up, into the main window's view.
    Dim view As Integer = MainForm.CBStatic.ALARMS.Parent.ClientSize.Height
    ' Math.Max keeps the top edge at 0 when the form is taller than the client area. For example,
    ' a 200-pixel view and the 244-pixel height give Top = 0 rather than -44.
    If MainForm.CBStatic.ALARMS.Bottom > view Then MainForm.CBStatic.ALARMS.Top = Math.Max(0, view - MainForm.CBStatic.ALARMS.Height)
    MainForm.CBStatic.ALARMS.BringToFront()
End Sub
Public Sub bypass_up()
    ' A new instance replaces the stored reference on every call, unlike alarm_up, which reuses a
    ' live form.
    MainForm.CBStatic.bypass_0 = New bypass_0
    VB6.ShowForm(MainForm.CBStatic.bypass_0, VB6.FormShowConstants.Modeless)
    MainForm.CBStatic.bypass_0.WindowState = System.Windows.Forms.FormWindowState.Normal
    MainForm.CBStatic.bypass_0.Size = New System.Drawing.Size(197, 123)
End Sub


Sub CALC_SLOW_PARMS()
    Dim k, kk As Short
    avgchp = 0
    k = 0
    For k = 0 To 24
        avgchp = avgchp + THRZONE(k)
    Next k
    ' The sum of 25 entries is divided by 25, so if every zone holds 2.0 the total is 50 and
    ' avgchp is 2.0.
    avgchp = avgchp / 25.0

    k = 0
    For k = 0 To 4
        For kk = 0 To 4
            ' The third GETTEM argument, 0, 1 or 2, picks which grid the value lands in. Four
            ' native calls per cell over 25 cells make 100 calls per refresh.
            chltmp(k, kk) = GETTEM(k, kk, 0)
            CHLQAL(k, kk) = GETTEM(k, kk, 1)
            CHLPRS(k, kk) = GETTEM(k, kk, 2)
            chlrod(k, kk) = GETROD(k, kk)
        Next kk
    Next k

End Sub
Sub CHECK_4_AVI(ByRef JJ As Short)
    Dim k As Short
    Dim llen As Short
    ' Clips play when allowed and not disabled, or whenever the override is set, which beats the
    ' disable flag. A JJ of zero or less runs no iterations.
    If (GLOBALRX.ALLOW_NEXT_AVI And Not GLOBALRX.DISABLE_AVI_PLAYBACK) Or (GLOBALRX.Override_AVI_PLAYBACK) Then
        For k = 1 To JJ
            llen = GETAVI(GLOBALRX.AVI_FILENAME.Value, k)
            ' The loop stops at the first negative length, so later indices are not queried. Each
            ' non-negative result resets AVI_NUM to 0.
            If llen < 0 Then
                GLOBALRX.AVI_FILENAME = GLOBALRX.AVI_FILENAME
                Exit For
            Else
                GLOBALRX.AVI_NUM = 0
            End If
        Next k
    End If
    ' The override is cleared whether or not anything played, so it covers only one call.
    GLOBALRX.Override_AVI_PLAYBACK = False
End Sub
Function check_4_malf(ByRef j As Short, ByRef frm As Form) As Short
    Dim i As Short
    Dim cost As Short
    ' A nonzero PLAY_TXT_AFTER_AVI takes the contractor branch and is used as the malfunction id
    ' in place of j.
    If GLOBALRX.PLAY_TXT_AFTER_AVI = 0 Then
        GLOBALRX.THIS_MAL = j

        i = GETMAL(j, 0)
        ' fo_report_loaded stops a second repair report from opening while one is already loaded.
        ' Any result from GETMAL other than 1 shows nothing.
        If i = 1 And Not GLOBALRX.fo_report_loaded Then
            GLOBALRX.malfnum = j
            cost = GETMAL(GLOBALRX.malfnum, 1)
            GLOBALRX.yy_report = VB6.PixelsToTwipsY(MainForm.Top) + VB6.PixelsToTwipsY(frm.Top) + VB6.PixelsToTwipsY(frm.Height) / 2
            ' The report is centred horizontally on frm in screen twips and then shifted 2200
            ' twips left. Its top sits at frm's vertical middle.
            GLOBALRX.xx_report = VB6.PixelsToTwipsX(MainForm.Left) + VB6.PixelsToTwipsX(frm.Left) + VB6.PixelsToTwipsX(frm.Width) / 2 - 2200

            Dim repairReport As New FO_Report
            VB6.ShowForm(repairReport, VB6.FormShowConstants.Modeless)
            repairReport.Label1(1).Text = "$ " & VB6.Format(cost, "####")
            repairReport.Label1(0).Text = "This piece of equipment cannot be operated until it has been repaired"
            repairReport.Label2.Text = "Repair it now"
            repairReport.Label3.Text = "Ignore it for now"

        End If

    Else
        i = GETMAL(GLOBALRX.PLAY_TXT_AFTER_AVI, 0)

        ' The contractor price is ten times the native cost. Its format string allows five digits,
        ' where the repair branch allows four.
        cost = GETMAL(GLOBALRX.PLAY_TXT_AFTER_AVI, 1) * 10.0
        ' The report is centred on the primary screen. At 15 twips per pixel, a 768-pixel-high
        ' screen gives (11520 - 2400) / 2 = 4560 twips.
        GLOBALRX.yy_report = Int(VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - 2400) / 2
        GLOBALRX.xx_report = Int(VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - 4400) / 2
        Dim contractorReport As New FO_Report
        VB6.ShowForm(contractorReport, VB6.FormShowConstants.Modeless)
        contractorReport.Label1(1).Text = "$ " & VB6.Format(cost, "#####")
        contractorReport.Label1(0).Text = "There is an equipment malfunction. An expensive contractor can troubleshoot and repair it, or you can find the problem and repair it yourself for much less money.  What would you like to do?"
        contractorReport.Label2.Text = "Let the contractor repair it"
        contractorReport.Label3.Text = "Find problem and repair it yourself"
    End If
    ' Both branches return the GETMAL status query, for j or for PLAY_TXT_AFTER_AVI, whether or
    ' not a report was shown.
    check_4_malf = i

End Function




Sub cndsr_up()
    ' Like bypass_up, this builds a fresh form on each call and fixes its size after showing it.
    MainForm.CBStatic.CNDSR_0 = New CNDSR_0
    VB6.ShowForm(MainForm.CBStatic.CNDSR_0, VB6.FormShowConstants.Modeless)
    MainForm.CBStatic.CNDSR_0.WindowState = System.Windows.Forms.FormWindowState.Normal
    MainForm.CBStatic.CNDSR_0.Size = New System.Drawing.Size(251, 168)
End Sub
End Module
