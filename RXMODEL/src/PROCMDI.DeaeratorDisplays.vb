' Refreshes the deaerator level, deaerator pressure, deaerator summary, diagnostics and
' drain-control panels held by MainForm.CBStatic, one Sub per panel, each called on its own.
' Values come from GETDAR (index in I, value read back from RC, flag returned in I2), GETCND,
' IXCLGT and GETFED. They are written to labels as text through LEVLOUT1, FLOWOUT1, PRESSOUT2,
' TEMPOUT or VB6.Format. Mode and state indicators are shown by recolouring paired labels with
' QBColor light red (12) against dark red (4), or by swapping images. The only module state is XEN
' and IOD, shown in the diagnostics window, plus the static arrays in DISP_DA_L.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Module PROCMDI
	''' <summary>
	''' Only read here: DISP_DIAGNOSTICS shows it with one decimal when GETXEF() is true.
	''' </summary>
	Public XEN As Single
	Public IOD As Single
    Public Sub DISP_DA_L()
        Dim I2, I As Short
        ' Static, so values survive between calls, but elements 0 and 1 are rewritten from IXCLGT
        ' on every call before they are read.
        Static RLMFLO(2), RLMFLD(2) As Single
        Dim RC, RN, QZ As Single
        Dim IC3, IC As Short
        Dim CLR As Color

        I = 32
        I2 = GETDAR(RC, I)
        'start logic from here.  LOGIC IS HIDEOUS
        MainForm.CBStatic.deaer_L_CTRL.Label1(0).Text = VB6.Format(RC, "##0.0%")

        I = 3
        I2 = GETDAR(RC, I)
        ' Label1(3) and Label1(9) both show levels, one from GETDAR index 3 and one from
        ' GETCND(34).
        MainForm.CBStatic.deaer_L_CTRL.Label1(3).Text = LEVLOUT1(RC)
        MainForm.CBStatic.deaer_L_CTRL.Label1(9).Text = LEVLOUT1(GETCND(34))
        MainForm.CBStatic.deaer_L_CTRL.Label9(1).Text = FLOWOUT1(GETCND(28))
        I = 13
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.deaer_L_CTRL.Label1(1).Text = VB6.Format(RC, "##0.0%")
        I = 1
        I2 = GETDAR(RN, I)
        MainForm.CBStatic.deaer_L_CTRL.Label1(2).Text = LEVLOUT1(RN)
        ' I2 here is the flag from the index-1 call just above, so that call must stay the last
        ' GETDAR before this test.
        If I2 <> 0 Then
            If MainForm.CBStatic.deaer_L_CTRL.Label2(0).Text <> "AUTO" Then MainForm.CBStatic.deaer_L_CTRL.Label2(0).Text = "AUTO"
        Else
            If MainForm.CBStatic.deaer_L_CTRL.Label2(0).Text <> "MAN" Then MainForm.CBStatic.deaer_L_CTRL.Label2(0).Text = "MAN"
        End If

        ' A negative RLMFLD shows "REGEN" whatever the flow. Otherwise a negative flow is shown as
        ' zero: RLMFLO(0) = -2 with RLMFLD(0) = 0 displays FLOWOUT1(0).
        RLMFLO(0) = IXCLGT(3)
        RLMFLD(0) = IXCLGT(13)
        If RLMFLD(0) < 0 Then
            MainForm.CBStatic.deaer_L_CTRL.Label1(4).Text = "REGEN"
        Else
            If RLMFLO(0) < 0 Then
                MainForm.CBStatic.deaer_L_CTRL.Label1(4).Text = FLOWOUT1(0)
            Else
                MainForm.CBStatic.deaer_L_CTRL.Label1(4).Text = FLOWOUT1(RLMFLO(0))
            End If
        End If

        RLMFLO(1) = IXCLGT(4)
        RLMFLD(1) = IXCLGT(14)
        If RLMFLD(1) < 0 Then
            MainForm.CBStatic.deaer_L_CTRL.Label1(5).Text = "REGEN"
        Else
            If RLMFLO(1) < 0 Then
                MainForm.CBStatic.deaer_L_CTRL.Label1(5).Text = FLOWOUT1(0)
            Else
                MainForm.CBStatic.deaer_L_CTRL.Label1(5).Text = FLOWOUT1(RLMFLO(1))
            End If

        End If

        ' VB6 percent format multiplies by 100: 0.425 shows as "42.5%"; the "##0.00%" masks keep
        ' two decimals.
        MainForm.CBStatic.deaer_L_CTRL.Label1(6).Text = VB6.Format(IXCLGT(1), "##0.0%")
        MainForm.CBStatic.deaer_L_CTRL.Label1(7).Text = VB6.Format(IXCLGT(2), "##0.0%")
        MainForm.CBStatic.deaer_L_CTRL.Label1(8).Text = VB6.Format(IXCLGT(7), "##0.00%")
        MainForm.CBStatic.deaer_L_CTRL.Label1(11).Text = VB6.Format(IXCLGT(15), "##0.00%")

        ' Maps the sign of RLMFLD(0) to one of three indicators: positive lights Image2(0), zero
        ' Image2(1), negative Image2(2). The lit one gets Image1(1) and the other two get
        ' Image1(0).
        If RLMFLD(0) > 0 Then
            IC3 = 0
        Else
            If RLMFLD(0) = 0 Then
                IC3 = 1
            Else
                IC3 = 2
            End If
        End If
        For IC = 0 To 2
            If IC = IC3 Then
                ' The Equals check assigns the image only when it differs, so an unchanged
                ' indicator is not reset on every refresh.
                If MainForm.CBStatic.deaer_L_CTRL.Image2(IC).Image.Equals(MainForm.CBStatic.deaer_L_CTRL.Image1(1).Image) = False Then MainForm.CBStatic.deaer_L_CTRL.Image2(IC).Image = MainForm.CBStatic.deaer_L_CTRL.Image1(1).Image
            Else
                If MainForm.CBStatic.deaer_L_CTRL.Image2(IC).Image.Equals(MainForm.CBStatic.deaer_L_CTRL.Image1(0).Image) = False Then MainForm.CBStatic.deaer_L_CTRL.Image2(IC).Image = MainForm.CBStatic.deaer_L_CTRL.Image1(0).Image
            End If
        Next IC

        ' Same three-way mapping for the second unit, using Image2(3) to Image2(5).
        If RLMFLD(1) > 0 Then
            IC3 = 0
        Else
            If RLMFLD(1) = 0 Then
                IC3 = 1
            Else
                IC3 = 2
            End If
        End If
        For IC = 0 To 2
            If IC = IC3 Then
                If MainForm.CBStatic.deaer_L_CTRL.Image2(IC + 3).Image.Equals(MainForm.CBStatic.deaer_L_CTRL.Image1(1).Image) = False Then MainForm.CBStatic.deaer_L_CTRL.Image2(IC + 3).Image = MainForm.CBStatic.deaer_L_CTRL.Image1(1).Image
            Else
                If MainForm.CBStatic.deaer_L_CTRL.Image2(IC + 3).Image.Equals(MainForm.CBStatic.deaer_L_CTRL.Image1(0).Image) = False Then MainForm.CBStatic.deaer_L_CTRL.Image2(IC + 3).Image = MainForm.CBStatic.deaer_L_CTRL.Image1(0).Image
            End If
        Next IC
        For I = 0 To 4 Step 2
            If GETCND(12 + I / 2) > 0.5 Then
                MainForm.CBStatic.deaer_L_CTRL.Label4(I + 1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
                MainForm.CBStatic.deaer_L_CTRL.Label4(I + 2).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
            Else
                MainForm.CBStatic.deaer_L_CTRL.Label4(I + 1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
                MainForm.CBStatic.deaer_L_CTRL.Label4(I + 2).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
            End If
        Next

        ' QZ is the same IXCLGT(1) or IXCLGT(2) shown as a percentage above. Image3(0) is chosen
        ' only when QZ exceeds 0.4 and the flow is negative, and Image3(1) when QZ exceeds 0.05
        ' and the flow is negative. For example, QZ = 0.3 with RLMFLO = -1 picks Image3(1). Any
        ' non-negative flow picks Image3(2).
        For I = 0 To 1
            QZ = IXCLGT((1 + I))
            If QZ > 0.4 And RLMFLO(I) < 0 Then
                If MainForm.CBStatic.deaer_L_CTRL.Image4(I).Image.Equals(MainForm.CBStatic.deaer_L_CTRL.Image3(0).Image) = False Then MainForm.CBStatic.deaer_L_CTRL.Image4(I).Image = MainForm.CBStatic.deaer_L_CTRL.Image3(0).Image
            ElseIf QZ > 0.05 And RLMFLO(I) < 0 Then
                If MainForm.CBStatic.deaer_L_CTRL.Image4(I).Image.Equals(MainForm.CBStatic.deaer_L_CTRL.Image3(1).Image) = False Then MainForm.CBStatic.deaer_L_CTRL.Image4(I).Image = MainForm.CBStatic.deaer_L_CTRL.Image3(1).Image
            Else
                If MainForm.CBStatic.deaer_L_CTRL.Image4(I).Image.Equals(MainForm.CBStatic.deaer_L_CTRL.Image3(2).Image) = False Then MainForm.CBStatic.deaer_L_CTRL.Image4(I).Image = MainForm.CBStatic.deaer_L_CTRL.Image3(2).Image
            End If
        Next I

    End Sub

    Public Sub DISP_DA_P()
        Dim I2, I As Short
        Dim RC As Single
        Dim CLR As Color
        I = 4
        ' The GETDAR calls are ordered so that the index-2 call comes last, because the colour
        ' test at the end uses its I2.
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.deaer_P_CTRL.Label1(0).Text = TEMPOUT(RC)
        I = 5
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.deaer_P_CTRL.Label1(1).Text = PRESSOUT2(RC)
        I = 8
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.deaer_P_CTRL.Label1(3).Text = FLOWOUT1(RC)
        I = 9
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.deaer_P_CTRL.Label1(6).Text = FLOWOUT1(RC)
        I = 10
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.deaer_P_CTRL.Label1(2).Text = VB6.Format(RC, "##0.0%")
        I = 11
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.deaer_P_CTRL.Label1(5).Text = VB6.Format(RC, "##0.0%")
        I = 2
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.deaer_P_CTRL.Label1(4).Text = PRESSOUT2(RC)
        ' A nonzero flag makes Label5(1) light red and Label5(0) dark red; zero reverses them.
        If I2 <> 0 Then
            MainForm.CBStatic.deaer_P_CTRL.Label5(1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
            MainForm.CBStatic.deaer_P_CTRL.Label5(0).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
        Else
            MainForm.CBStatic.deaer_P_CTRL.Label5(1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
            MainForm.CBStatic.deaer_P_CTRL.Label5(0).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
        End If
    End Sub
    Public Sub DISP_DEAER_0()
        Dim I2, I As Short
        Dim RC As Single
        I = 17
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.DEAER_0.Label1(8).Text = FLOWOUT1(RC)
        I = 9
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.DEAER_0.Label1(0).Text = FLOWOUT1(RC)
        I = 8
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.DEAER_0.Label1(1).Text = FLOWOUT1(RC)
        I = 18
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.DEAER_0.Label1(9).Text = FLOWOUT1(RC)
        I = 5
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.DEAER_0.Label1(2).Text = PRESSOUT2(RC)
        I = 3
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.DEAER_0.Label1(3).Text = LEVLOUT1(RC)
        I = 4
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.DEAER_0.Label1(4).Text = TEMPOUT(RC)
        ' Label1(5) is the one value on this panel taken from GETFED instead of GETDAR.
        MainForm.CBStatic.DEAER_0.Label1(5).Text = FLOWOUT1(GETFED(1))
        I = 7
        I2 = GETDAR(RC, I)
        MainForm.CBStatic.DEAER_0.Label1(6).Text = FLOWOUT1(RC)
    End Sub
    Public Sub DISP_DIAGNOSTICS()
        ' The window that the Diagnostics menu opened, not the default instance.
        Dim diagnostics As diagnostics = MainForm.CBStatic.diagnostics
        ' When GETXEF() is false both values show "OFF" and Label18 keeps whatever it last showed.
        If GETXEF() Then
            diagnostics.Label6(4).Text = VB6.Format(XEN, "###0.0")
            diagnostics.Label6(5).Text = VB6.Format(IOD, "###0.0")
            diagnostics.Label18.Text = VB6.Format(TIMEAVG / yitim, "#0.00")
        Else
            diagnostics.Label6(4).Text = "OFF"
            diagnostics.Label6(5).Text = "OFF"
        End If

        If RAN_ALLOW Then
            diagnostics.Label7(0).Text = "ON"
        Else
            diagnostics.Label7(0).Text = "OFF"
        End If
    End Sub

    Public Sub DISP_DRAIN_CTRL()
        Dim I As Short, RC As Single
        Dim CLR As Color
        ' GETFED(12) equal to exactly 1 makes Label2(0) light red; any other value makes Label2(1)
        ' light red.
        If GETFED(12) = 1 Then
            MainForm.CBStatic.Drain_ctrl.Label2(1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
            MainForm.CBStatic.Drain_ctrl.Label2(0).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
        Else
            MainForm.CBStatic.Drain_ctrl.Label2(0).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
            MainForm.CBStatic.Drain_ctrl.Label2(1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
        End If
        MainForm.CBStatic.Drain_ctrl.Label1(0).Text = FLOWOUT1(GETFED(6))
        MainForm.CBStatic.Drain_ctrl.Label1(1).Text = VB6.Format(GETFED(14), "##0.0%")
        ' Text1 is rewritten only while TEXT1_drain_ctrl_ACTIVE is false. While it is true, the
        ' box turns white on blue and its text is left untouched, so a value being typed is not
        ' replaced by GETFED(13).
        If Not TEXT1_drain_ctrl_ACTIVE Then
            MainForm.CBStatic.Drain_ctrl.Text1.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
            MainForm.CBStatic.Drain_ctrl.Text1.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))

            RC = GETFED(13)
            ' Focus moves to Check1 once, then focus_timer becomes -1, so the move does not repeat
            ' while focus_timer stays -1.
            If (focus_timer = 0) And (DRAIN_CTRL_FOCUS) Then
                MainForm.CBStatic.Drain_ctrl.Check1.Focus()
                focus_timer = -1
            End If
            MainForm.CBStatic.Drain_ctrl.Text1.Text = LEVLOUT1(RC)
        Else
            MainForm.CBStatic.Drain_ctrl.Text1.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            MainForm.CBStatic.Drain_ctrl.Text1.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(1))
        End If
    End Sub

End Module
