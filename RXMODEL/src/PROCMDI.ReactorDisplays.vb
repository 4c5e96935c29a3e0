' Refreshes the HEPA filter, hot-water level, main circulation pump, reactor rod grid and reactor
' summary panels on MainForm.CBStatic from module-level simulator arrays and getter functions such
' as GETDAR, GETMAX, GETBUN and GETCOR. Numbers go through the shared formatters FLOWOUT1, TEMPOUT
' and LEVLOUT1, or through VB6.Format with a percent pattern, which multiplies by 100 before
' printing. Status pictures are never drawn; they are copied from template image arrays on the
' same panel, and most copies are skipped when the control already shows the wanted image.
' DISP_MAINCP calls GETPMP and GETVLV before it reads CIRPMP, CIRFLO and PMPVLV, while
' DISP_REACTR_0 reads CIRFLO without calling GETPMP itself.
Option Strict Off
Option Explicit On
Imports System.Math
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Module PROCMDI
    Public Sub DISP_HEPA()
        MainForm.CBStatic.HEPA_FLTR.Label4(1).Text = FLOWOUT1(HEPAGT(7))
        ' The percent pattern scales the fraction, so a HEPAGT(2) of 0.1234 shows as "12.34%".
        MainForm.CBStatic.HEPA_FLTR.Label4(2).Text = VB6.Format(HEPAGT(2), "##0.00%")
        ' Image2 is a two-slot indicator: a positive HEPAGT(1) puts template 1 in slot 1 and
        ' template 0 in slot 0, otherwise template 2 goes in slot 0 and template 0 in slot 1.
        If HEPAGT(1) > 0 Then
            ' Only one slot of the pair is compared, since both slots always change together; this
            ' keeps the images from being reassigned on every refresh.
            If Not MainForm.CBStatic.HEPA_FLTR.Image2(1).Image.Equals(MainForm.CBStatic.HEPA_FLTR.Image1(1).Image) Then
                MainForm.CBStatic.HEPA_FLTR.Image2(1).Image = MainForm.CBStatic.HEPA_FLTR.Image1(1).Image
                MainForm.CBStatic.HEPA_FLTR.Image2(0).Image = MainForm.CBStatic.HEPA_FLTR.Image1(0).Image
            End If
        Else
            If Not MainForm.CBStatic.HEPA_FLTR.Image2(0).Image.Equals(MainForm.CBStatic.HEPA_FLTR.Image1(2).Image) Then
                MainForm.CBStatic.HEPA_FLTR.Image2(0).Image = MainForm.CBStatic.HEPA_FLTR.Image1(2).Image
                MainForm.CBStatic.HEPA_FLTR.Image2(1).Image = MainForm.CBStatic.HEPA_FLTR.Image1(0).Image
            End If
        End If
        ' Image3 follows the same two-slot rule as Image2, driven by HEPAGT(6) instead of
        ' HEPAGT(1).
        If HEPAGT(6) > 0 Then
            If Not MainForm.CBStatic.HEPA_FLTR.Image3(1).Image.Equals(MainForm.CBStatic.HEPA_FLTR.Image1(1).Image) Then
                MainForm.CBStatic.HEPA_FLTR.Image3(1).Image = MainForm.CBStatic.HEPA_FLTR.Image1(1).Image
                MainForm.CBStatic.HEPA_FLTR.Image3(0).Image = MainForm.CBStatic.HEPA_FLTR.Image1(0).Image
            End If
        Else
            If Not MainForm.CBStatic.HEPA_FLTR.Image3(0).Image.Equals(MainForm.CBStatic.HEPA_FLTR.Image1(2).Image) Then
                MainForm.CBStatic.HEPA_FLTR.Image3(0).Image = MainForm.CBStatic.HEPA_FLTR.Image1(2).Image
                MainForm.CBStatic.HEPA_FLTR.Image3(1).Image = MainForm.CBStatic.HEPA_FLTR.Image1(0).Image
            End If
        End If
        MainForm.CBStatic.HEPA_FLTR.Label4(0).Text = VB6.Format(HEPAGT(5), "##0.00%")

    End Sub
    Public Sub DISP_HOTW_LEVEL()
        Dim j As Short
        Dim SGLEVL As Single
        ' SGLEVL is reused by both GETDAR calls, so the value from index 12 must be formatted
        ' before the second call replaces it with the value from index 30.
        j = GETDAR(SGLEVL, 12)
        MainForm.CBStatic.HOTW_LEVEL_CTRL.Label1(2).Text = VB6.Format(SGLEVL, "##0.0%")
        j = GETDAR(SGLEVL, 30)
        MainForm.CBStatic.HOTW_LEVEL_CTRL.Label1(0).Text = LEVLOUT1(GETCND(34))
        MainForm.CBStatic.HOTW_LEVEL_CTRL.Label1(1).Text = LEVLOUT1(SGLEVL)
        ' The mode text comes from the return value of the second GETDAR call, and the label is
        ' written only when its text changes.
        If j <> 0 Then
            If MainForm.CBStatic.HOTW_LEVEL_CTRL.Label4.Text <> "AUTO" Then MainForm.CBStatic.HOTW_LEVEL_CTRL.Label4.Text = "AUTO"
        Else
            If MainForm.CBStatic.HOTW_LEVEL_CTRL.Label4.Text <> "MAN" Then MainForm.CBStatic.HOTW_LEVEL_CTRL.Label4.Text = "MAN"
        End If
    End Sub
    Public Sub DISP_MAINCP()
        Dim TP1 As Short
        Dim TP2 As Short
        ' The first elements of CIRPMP, CIRFLO and PMPVLV are passed to GETPMP and GETVLV before
        ' the arrays are read below.
        Call GETPMP(CIRPMP(0), CIRFLO(0))
        Call GETVLV(PMPVLV(0))
        If maincp1_loaded Then
            ' Each pump owns the label pair 2*TP1 and 2*TP1+1, so pump 2 on this panel uses
            ' Label3(4) and Label3(5).
            For  TP1 = 0 To 2
                TP2 = TP1 * 2
                ' A running pump (CIRPMP = 1) lights the first label of its pair in QBColor 12
                ' (light red) and dims the second to QBColor 4 (red); any other value swaps the
                ' two colours.
                If CIRPMP(TP1) = 1 Then
                    MainForm.CBStatic.Maincp1.Label3(TP2).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
                    MainForm.CBStatic.Maincp1.Label3(TP2 + 1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
                Else
                    MainForm.CBStatic.Maincp1.Label3(TP2 + 1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
                    MainForm.CBStatic.Maincp1.Label3(TP2).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
                End If
                MainForm.CBStatic.Maincp1.Label11(TP1).Text = VB6.Format(PMPVLV(TP1), "##0.0%")
                MainForm.CBStatic.Maincp1.Label17(TP1).Text = VB6.Format(PMPVLV(TP1 + 6), "##0.0%")
            Next 'TP
            MainForm.CBStatic.Maincp1.Label10.Text = FLOWOUT1(CIRFLO(0))
            MainForm.CBStatic.Maincp1.Label4.Text = VB6.Format(GETTRM(0), "##0.0%")
        End If
        If maincp2_loaded Then
            ' The second panel uses the same layout, shifted to pumps 3 to 5 and to valve entries
            ' 3 to 5 and 9 to 11.
            For  TP1 = 0 To 2
                TP2 = TP1 * 2
                If CIRPMP(TP1 + 3) = 1 Then
                    MainForm.CBStatic.Maincp2.Label3(TP2).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
                    MainForm.CBStatic.Maincp2.Label3(TP2 + 1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
                Else
                    MainForm.CBStatic.Maincp2.Label3(TP2 + 1).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
                    MainForm.CBStatic.Maincp2.Label3(TP2).ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(4))
                End If
                MainForm.CBStatic.Maincp2.Label11(TP1).Text = VB6.Format(PMPVLV(TP1 + 3), "##0.0%")
                MainForm.CBStatic.Maincp2.Label17(TP1).Text = VB6.Format(PMPVLV(TP1 + 9), "##0.0%")
            Next 'TP
            MainForm.CBStatic.Maincp2.Label10.Text = FLOWOUT1(CIRFLO(1))
            MainForm.CBStatic.Maincp2.Label4.Text = VB6.Format(GETTRM(1), "##0.0%")
        End If
    End Sub
    Public Sub DISP_REAC_rod()
        Dim ROD As Short
        Dim I As Short
        Dim j As Short
        Dim ROD_INS As Single
        Dim im0 As Short
        Dim im1 As Short
        Dim ir0 As Short
        Dim ir1 As Short
        ' GETMAX results are taken as 1-based rod numbers and turned into 0-based indexes, so they
        ' can be compared with ROD in the loop below.
        im0 = GETMAX(0, 1) - 1
        im1 = GETMAX(1, 1) - 1
        ir0 = GETMAX(0, 2) - 1
        ir1 = GETMAX(1, 2) - 1
        ' The fuel readout shows placeholders unless a monitored rod overwrites them inside the
        ' loop.
        If Not fuel_monitor_flag Then
            MainForm.CBStatic.REACT_ROD.Label12.Text = "----"
            MainForm.CBStatic.REACT_ROD.Label14.Text = "####"
        End If
        FULCON = GETRUP(FULRUP(0))
        For ROD = 0 To 24
            ' The 25 rods form a 5 by 5 grid. For example, ROD 13 gives I = 3 and j = 2.
            I = ROD Mod 5
            j = Int(ROD / 5)
            MainForm.CBStatic.REACT_ROD.Label1(ROD).Text = VB6.Format(chlrod(I, j), "##0.0%")
            MainForm.CBStatic.REACT_ROD.Label2(ROD).Text = TEMPOUT(chltmp(I, j))
            MainForm.CBStatic.REACT_ROD.Label3(ROD).Text = VB6.Format(THRZONE(ROD), "##0.0%")
            ' ROD_INS first holds GETFUL for the monitored-rod readout, then is reused for the
            ' GETBUN value that chooses the rod image.
            ROD_INS = GETFUL(I, j)
            If fuel_monitor_flag And fuel_monitor = ROD Then
                MainForm.CBStatic.REACT_ROD.Label12.Text = VB6.Format(ROD_INS, "###0.0%")
                MainForm.CBStatic.REACT_ROD.Label14.Text = "# " & VB6.Format(GETBUN(I, j), "#0")
            End If
            ROD_INS = GETBUN(I, j)
            ' An FULRUP of 0.1 or more always shows template 4. Below that, GETBUN above 9 shows
            ' template 0, 7 to 9 shows template 3, above 2 and under 7 shows template 2, and
            ' exactly 0 shows template 1. Any other value leaves the current image unchanged.
            If FULRUP(ROD) < 0.1 Then
                If ROD_INS > 9 Then
                    If Not MainForm.CBStatic.REACT_ROD.Image2(ROD).Image.Equals(MainForm.CBStatic.REACT_ROD.Image4(0).Image) Then
                        MainForm.CBStatic.REACT_ROD.Image2(ROD).Image = MainForm.CBStatic.REACT_ROD.Image4(0).Image
                    End If
                ElseIf ROD_INS >= 7 Then
                    If Not MainForm.CBStatic.REACT_ROD.Image2(ROD).Image.Equals(MainForm.CBStatic.REACT_ROD.Image4(3).Image) Then
                        MainForm.CBStatic.REACT_ROD.Image2(ROD).Image = MainForm.CBStatic.REACT_ROD.Image4(3).Image
                    End If
                ElseIf ROD_INS > 2 Then
                    If Not MainForm.CBStatic.REACT_ROD.Image2(ROD).Image.Equals(MainForm.CBStatic.REACT_ROD.Image4(2).Image) Then
                        MainForm.CBStatic.REACT_ROD.Image2(ROD).Image = MainForm.CBStatic.REACT_ROD.Image4(2).Image
                    End If
                ElseIf ROD_INS = 0 Then
                    If Not MainForm.CBStatic.REACT_ROD.Image2(ROD).Image.Equals(MainForm.CBStatic.REACT_ROD.Image4(1).Image) Then
                        MainForm.CBStatic.REACT_ROD.Image2(ROD).Image = MainForm.CBStatic.REACT_ROD.Image4(1).Image
                    End If
                End If
            Else
                If Not MainForm.CBStatic.REACT_ROD.Image2(ROD).Image.Equals(MainForm.CBStatic.REACT_ROD.Image4(4).Image) Then
                    MainForm.CBStatic.REACT_ROD.Image2(ROD).Image = MainForm.CBStatic.REACT_ROD.Image4(4).Image
                End If
            End If

            ' Highlighting the target or monitored rod in QBColor 9 (light blue) takes precedence.
            ' Otherwise the GETMAX rods are marked: light red on Label1 for im0/im1, and light
            ' green on Label2 for ir0/ir1.
            If (fuel_target = ROD And fuel_new_flag) Or (fuel_monitor_flag And fuel_monitor = ROD) Then
                MainForm.CBStatic.REACT_ROD.Label1(ROD).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(9))
                MainForm.CBStatic.REACT_ROD.Label2(ROD).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(9))
                MainForm.CBStatic.REACT_ROD.Label3(ROD).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(9))
            Else
                If ROD = im0 Or ROD = im1 Then
                    MainForm.CBStatic.REACT_ROD.Label1(ROD).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(12))
                Else
                    MainForm.CBStatic.REACT_ROD.Label1(ROD).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
                End If
                If ROD = ir0 Or ROD = ir1 Then
                    MainForm.CBStatic.REACT_ROD.Label2(ROD).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(10))
                Else
                    MainForm.CBStatic.REACT_ROD.Label2(ROD).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
                End If
                MainForm.CBStatic.REACT_ROD.Label3(ROD).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            End If
        Next 'ROD
        For I = 0 To 2
            ' GETMOV(1) is truncated and made 0-based. A value of 2.0 marks Label7(1), and a value
            ' outside 1 to 3 marks none of the labels.
            If I = Int(GETMOV(1)) - 1 Then
                MainForm.CBStatic.REACT_ROD.Label7(I).Text = "X"
            Else
                MainForm.CBStatic.REACT_ROD.Label7(I).Text = ""
            End If
        Next 'I
        ' The nonzero result of GETMOV(2) picks which of the two Image6 pictures is visible;
        ' exactly one is shown at a time.
        If GETMOV(2) Then
            MainForm.CBStatic.REACT_ROD.Image6(0).Visible = True
            MainForm.CBStatic.REACT_ROD.Image6(1).Visible = False
        Else
            MainForm.CBStatic.REACT_ROD.Image6(1).Visible = True
            MainForm.CBStatic.REACT_ROD.Image6(0).Visible = False
        End If
        MainForm.CBStatic.REACT_ROD.Label4.Text = VB6.Format(GETMOV(0), "##0.0%")
        MainForm.CBStatic.REACT_ROD.Label5.Text = VB6.Format(GETMK(), "##0.00")
    End Sub
    Public Sub DISP_REACTR_0()
        Dim j As Short
        Dim K As Short
        Dim TRMX As Single
        For K = 0 To 1
            MainForm.CBStatic.Reactr_0.Label9(K).Text = FLOWOUT1(CIRFLO(K))
        Next 'K
        For K = 2 To 3
            ' Display slots 2 and 3 map to GETCOR indexes 3 and 4, which is why j is K + 1.
            j = K + 1
            TRMX = GETCOR(0, 0, j)
            MainForm.CBStatic.Reactr_0.Label9(K).Text = TEMPOUT(TRMX)
        Next 'K
        For K = 4 To 5
            j = K + 1
            ' The complement of GETCOR is shown, so a returned 0.25 displays as "75.0%".
            TRMX = 1.0 - GETCOR(0, 0, j)
            MainForm.CBStatic.Reactr_0.Label9(K).Text = VB6.Format(TRMX, "##0.0%")
        Next 'K
        MainForm.CBStatic.Reactr_0.Label9(6).Text = VB6.Format(avgchp, "##0.0%")
        ' XEN is divided by 32 before percent formatting, so an XEN of 16 shows "50.0%".
        MainForm.CBStatic.Reactr_0.Label9(7).Text = VB6.Format(XEN / 32, "###0.0%")
    End Sub


End Module
