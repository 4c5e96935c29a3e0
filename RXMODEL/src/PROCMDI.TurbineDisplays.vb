' Refreshes several display screens under MainForm.CBStatic from simulation values. Each routine
' calls getter functions such as GETSDP, GETSDC, GETCOR, GETTRB, GETDRM, GETCND and GETECC, then
' passes the results through formatters such as TEMPOUT, FLOWOUT1 and PRESSOUT2, or VB6.Format,
' into label text. Some routines instead swap pairs of images to show an open or closed state. The
' module arrays SDTEMP, SDFLOW, PMPVLV and valu act as scratch buffers: a getter fills one and its
' contents are read straight away, before the next call reuses it. The routines do not depend on
' each other, so they can be called in any order.
Imports System.Math
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Module PROCMDI


    ''' <summary>
    ''' Fills the SD_COOLING screen. The first argument of GETSDP picks temperatures (1) or flows
    ''' (2), and the third picks which of two label pairs the results go to. GETSDC returns three
    ''' positions per call, and each position drives one pair of images.
    ''' </summary>
    Public Sub DISP_SD_COOLING()

        Dim j As Single

        ' After each GETSDP call, both SDTEMP(0) and SDTEMP(1) are shown. The next call overwrites
        ' them, so the labels have to be written between the two calls. Call 1 goes to Label1(2)
        ' and Label1(4), and call 2 goes to Label1(3) and Label1(5).
        GETSDP(1, SDTEMP(0), 1)
        MainForm.CBStatic.SD_COOLING.Label1(2).Text = TEMPOUT(SDTEMP(0))
        MainForm.CBStatic.SD_COOLING.Label1(4).Text = TEMPOUT(SDTEMP(1))
        GETSDP(1, SDTEMP(0), 2)
        MainForm.CBStatic.SD_COOLING.Label1(3).Text = TEMPOUT(SDTEMP(0))
        MainForm.CBStatic.SD_COOLING.Label1(5).Text = TEMPOUT(SDTEMP(1))

        ' The flows follow the same pattern through SDFLOW. Call 1 feeds Label1(0) and Label1(6),
        ' and call 2 feeds Label1(1) and Label1(7).
        GETSDP(2, SDFLOW(0), 1)
        MainForm.CBStatic.SD_COOLING.Label1(0).Text = FLOWOUT1(SDFLOW(0))
        MainForm.CBStatic.SD_COOLING.Label1(6).Text = FLOWOUT1(SDFLOW(1))
        GETSDP(2, SDFLOW(0), 2)
        MainForm.CBStatic.SD_COOLING.Label1(1).Text = FLOWOUT1(SDFLOW(0))
        MainForm.CBStatic.SD_COOLING.Label1(7).Text = FLOWOUT1(SDFLOW(1))

        ' The single j holds each GETCOR result only until it is formatted into Label1(8) or
        ' Label1(9).
        j = GETCOR(0, 0, 3)
        MainForm.CBStatic.SD_COOLING.Label1(8).Text = TEMPOUT(j)
        j = GETCOR(0, 0, 4)
        MainForm.CBStatic.SD_COOLING.Label1(9).Text = TEMPOUT(j)

        ' GETSDC(1) is read through PMPVLV(0) to PMPVLV(2), which drive Image1 to Image3. The
        ' second call at GETSDC(2) reuses the same three elements for Image4 to Image6.
        GETSDC(1, PMPVLV(0))
        ' Above 0.99 counts as fully on and below 0.01 as fully off. Any value in between leaves
        ' the images as they are. For example, 0.5 changes nothing, while 0.995 shows the
        ' Image7(0) and Image7(1) pair.
        If PMPVLV(0) > 0.99 Then
            ' Image does not override Equals, so this compares object references. When slot 1
            ' already holds Image7(1), the pair is not reassigned, which skips redundant image
            ' writes on each refresh.
            If MainForm.CBStatic.SD_COOLING.Image1(1).Image.Equals(MainForm.CBStatic.SD_COOLING.Image7(1).Image) = False Then
                MainForm.CBStatic.SD_COOLING.Image1(0).Image = MainForm.CBStatic.SD_COOLING.Image7(0).Image
                MainForm.CBStatic.SD_COOLING.Image1(1).Image = MainForm.CBStatic.SD_COOLING.Image7(1).Image
            End If
        ElseIf PMPVLV(0) < 0.01 Then
            ' The off state puts Image7(2) in slot 0 and Image7(0) in slot 1. Only slot 0 is
            ' tested to tell whether the swap is already done.
            If MainForm.CBStatic.SD_COOLING.Image1(0).Image.Equals(MainForm.CBStatic.SD_COOLING.Image7(2).Image) = False Then
                MainForm.CBStatic.SD_COOLING.Image1(0).Image = MainForm.CBStatic.SD_COOLING.Image7(2).Image
                MainForm.CBStatic.SD_COOLING.Image1(1).Image = MainForm.CBStatic.SD_COOLING.Image7(0).Image
            End If
        End If
        If PMPVLV(1) > 0.99 Then
            If MainForm.CBStatic.SD_COOLING.Image2(1).Image.Equals(MainForm.CBStatic.SD_COOLING.Image7(1).Image) = False Then
                MainForm.CBStatic.SD_COOLING.Image2(0).Image = MainForm.CBStatic.SD_COOLING.Image7(0).Image
                MainForm.CBStatic.SD_COOLING.Image2(1).Image = MainForm.CBStatic.SD_COOLING.Image7(1).Image
            End If
        ElseIf PMPVLV(1) < 0.01 Then
            If MainForm.CBStatic.SD_COOLING.Image2(0).Image.Equals(MainForm.CBStatic.SD_COOLING.Image7(2).Image) = False Then
                MainForm.CBStatic.SD_COOLING.Image2(0).Image = MainForm.CBStatic.SD_COOLING.Image7(2).Image
                MainForm.CBStatic.SD_COOLING.Image2(1).Image = MainForm.CBStatic.SD_COOLING.Image7(0).Image
            End If
        End If
        If PMPVLV(2) > 0.99 Then
            If MainForm.CBStatic.SD_COOLING.Image3(1).Image.Equals(MainForm.CBStatic.SD_COOLING.Image7(1).Image) = False Then
                MainForm.CBStatic.SD_COOLING.Image3(0).Image = MainForm.CBStatic.SD_COOLING.Image7(0).Image
                MainForm.CBStatic.SD_COOLING.Image3(1).Image = MainForm.CBStatic.SD_COOLING.Image7(1).Image
            End If
        ElseIf PMPVLV(2) < 0.01 Then
            If MainForm.CBStatic.SD_COOLING.Image3(0).Image.Equals(MainForm.CBStatic.SD_COOLING.Image7(2).Image) = False Then
                MainForm.CBStatic.SD_COOLING.Image3(0).Image = MainForm.CBStatic.SD_COOLING.Image7(2).Image
                MainForm.CBStatic.SD_COOLING.Image3(1).Image = MainForm.CBStatic.SD_COOLING.Image7(0).Image
            End If
        End If

        ' Same threshold logic as above, now for the second group's three positions.
        GETSDC(2, PMPVLV(0))
        If PMPVLV(0) > 0.99 Then
            If MainForm.CBStatic.SD_COOLING.Image4(1).Image.Equals(MainForm.CBStatic.SD_COOLING.Image7(1).Image) = False Then
                MainForm.CBStatic.SD_COOLING.Image4(0).Image = MainForm.CBStatic.SD_COOLING.Image7(0).Image
                MainForm.CBStatic.SD_COOLING.Image4(1).Image = MainForm.CBStatic.SD_COOLING.Image7(1).Image
            End If
        ElseIf PMPVLV(0) < 0.01 Then
            If MainForm.CBStatic.SD_COOLING.Image4(0).Image.Equals(MainForm.CBStatic.SD_COOLING.Image7(2).Image) = False Then
                MainForm.CBStatic.SD_COOLING.Image4(0).Image = MainForm.CBStatic.SD_COOLING.Image7(2).Image
                MainForm.CBStatic.SD_COOLING.Image4(1).Image = MainForm.CBStatic.SD_COOLING.Image7(0).Image
            End If
        End If
        If PMPVLV(1) > 0.99 Then
            If MainForm.CBStatic.SD_COOLING.Image5(1).Image.Equals(MainForm.CBStatic.SD_COOLING.Image7(1).Image) = False Then
                MainForm.CBStatic.SD_COOLING.Image5(0).Image = MainForm.CBStatic.SD_COOLING.Image7(0).Image
                MainForm.CBStatic.SD_COOLING.Image5(1).Image = MainForm.CBStatic.SD_COOLING.Image7(1).Image
            End If
        ElseIf PMPVLV(1) < 0.01 Then
            If MainForm.CBStatic.SD_COOLING.Image5(0).Image.Equals(MainForm.CBStatic.SD_COOLING.Image7(2).Image) = False Then
                MainForm.CBStatic.SD_COOLING.Image5(0).Image = MainForm.CBStatic.SD_COOLING.Image7(2).Image
                MainForm.CBStatic.SD_COOLING.Image5(1).Image = MainForm.CBStatic.SD_COOLING.Image7(0).Image
            End If
        End If
        If PMPVLV(2) > 0.99 Then
            If MainForm.CBStatic.SD_COOLING.Image6(1).Image.Equals(MainForm.CBStatic.SD_COOLING.Image7(1).Image) = False Then
                MainForm.CBStatic.SD_COOLING.Image6(0).Image = MainForm.CBStatic.SD_COOLING.Image7(0).Image
                MainForm.CBStatic.SD_COOLING.Image6(1).Image = MainForm.CBStatic.SD_COOLING.Image7(1).Image
            End If
        ElseIf PMPVLV(2) < 0.01 Then
            If MainForm.CBStatic.SD_COOLING.Image6(0).Image.Equals(MainForm.CBStatic.SD_COOLING.Image7(2).Image) = False Then
                MainForm.CBStatic.SD_COOLING.Image6(0).Image = MainForm.CBStatic.SD_COOLING.Image7(2).Image
                MainForm.CBStatic.SD_COOLING.Image6(1).Image = MainForm.CBStatic.SD_COOLING.Image7(0).Image
            End If
        End If

    End Sub
    ''' <summary>
    ''' Fills the major_sum screen with drum, core, turbine, condenser and feed values, plus two
    ''' mode texts derived from getter results.
    ''' </summary>
    Public Sub disp_summary()

        Dim i As Short
        Dim ifail As Short
        Dim wrk As Single

        MainForm.CBStatic.major_sum.Label1(0).Text = LEVLOUT1(GETDRM(2))
        MainForm.CBStatic.major_sum.Label1(1).Text = PRESSOUT2(GETDRM(0))
        ' Label indices 3 and 4 map to GETCOR items 5 and 6, and each value is shown as its
        ' complement. For example, a return of 0.25 gives wrk 0.75, which the % format scales by
        ' 100 to "75.0%".
        For i = 3 To 4
            wrk = 1.0# - GETCOR(0, 0, i + 2)
            MainForm.CBStatic.major_sum.Label1(i).Text = VB6.Format(wrk, "##0.0%")
        Next i
        ' avgchp goes through the same % format, so a fraction like 0.123 shows as "12.3%".
        MainForm.CBStatic.major_sum.Label1(2).Text = VB6.Format(avgchp, "##0.0%")

        ' GETTRB writes the requested item into wrk by reference. Item 16 goes through LENTOUT2,
        ' while items 9 and 15 use plain numeric formats with one decimal place.
        i = GETTRB(wrk, 16)
        MainForm.CBStatic.major_sum.Label2(3).Text = LENTOUT2(wrk)
        i = GETTRB(wrk, 9)
        MainForm.CBStatic.major_sum.Label2(0).Text = VB6.Format(wrk, "###0.0")
        i = GETTRB(wrk, 15)
        MainForm.CBStatic.major_sum.Label2(1).Text = VB6.Format(wrk, "##0.0")
        ' Here the return value of GETTRB is the result, tested as a Boolean: nonzero shows AUTO
        ' and zero shows MANUAL. Text is assigned only when it differs, so an unchanged label is
        ' not rewritten on every refresh.
        If GETTRB(0, 0) Then
            If MainForm.CBStatic.major_sum.Label2(2).Text <> "AUTO" Then _
                       MainForm.CBStatic.major_sum.Label2(2).Text = "AUTO"
        Else
            If MainForm.CBStatic.major_sum.Label2(2).Text <> "MANUAL" Then _
                       MainForm.CBStatic.major_sum.Label2(2).Text = "MANUAL"
        End If

        MainForm.CBStatic.major_sum.Label3(0).Text = PRESSOUT3(GETCND(0))
        MainForm.CBStatic.major_sum.Label3(1).Text = FLOWOUT1(GETFED(1))
        ' GETDAR(…, 3) returns its value through wrk, which is then shown as a level.
        ifail = GETDAR(wrk, 3)
        MainForm.CBStatic.major_sum.Label3(2).Text = LEVLOUT1(wrk)
        MainForm.CBStatic.major_sum.Label3(3).Text = LEVLOUT1(GETCND(34))

        ' GETECC fills valu starting at element 0, and only valu(8) is used here. The comparisons
        ' are exact: precisely 1 shows OPEN, precisely 0 shows BLOCKED, and any other value, such
        ' as 0.4, shows AUTO.
        Call GETECC(4, 0, 0, valu(0))
        If valu(8) = 1.0# Then
            If MainForm.CBStatic.major_sum.Label3(4).Text <> "OPEN" Then _
                       MainForm.CBStatic.major_sum.Label3(4).Text = "OPEN"
        ElseIf valu(8) = 0.0# Then
            If MainForm.CBStatic.major_sum.Label3(4).Text <> "BLOCKED" Then _
                       MainForm.CBStatic.major_sum.Label3(4).Text = "BLOCKED"
        Else
            If MainForm.CBStatic.major_sum.Label3(4).Text <> "AUTO" Then _
                       MainForm.CBStatic.major_sum.Label3(4).Text = "AUTO"
        End If

    End Sub

    ''' <summary>
    ''' Fills turbine_0 from GETTRB items 10, 12 to 14, 16 to 19 and 41. Each item goes to a fixed
    ''' label index, and the label indices do not follow item order. For example, item 13 goes to
    ''' Label1(0) and item 41 to Label1(7) as a percentage.
    ''' </summary>
    Public Sub disp_turb_0()
        Dim wrk As Single
        Dim i As Short

        i = GETTRB(wrk, 10)
        MainForm.CBStatic.turbine_0.Label1(6).Text = FLOWOUT1(wrk)
        i = GETTRB(wrk, 12)
        MainForm.CBStatic.turbine_0.Label1(8).Text = FLOWOUT1(wrk)
        i = GETTRB(wrk, 13)
        MainForm.CBStatic.turbine_0.Label1(0).Text = PRESSOUT2(wrk)
        i = GETTRB(wrk, 14)
        MainForm.CBStatic.turbine_0.Label1(1).Text = TEMPOUT(wrk)
        i = GETTRB(wrk, 16)
        MainForm.CBStatic.turbine_0.Label1(5).Text = LENTOUT2(wrk)
        i = GETTRB(wrk, 17)
        MainForm.CBStatic.turbine_0.Label1(2).Text = TEMPOUT(wrk)
        i = GETTRB(wrk, 18)
        MainForm.CBStatic.turbine_0.Label1(3).Text = TEMPOUT(wrk)
        i = GETTRB(wrk, 19)
        MainForm.CBStatic.turbine_0.Label1(4).Text = TEMPOUT(wrk)
        i = GETTRB(wrk, 41)
        MainForm.CBStatic.turbine_0.Label1(7).Text = VB6.Format(wrk, "##0.0%")

    End Sub
    ''' <summary>
    ''' Fills turb_aux with three pressures and four on/off indicators. Here Image1 supplies the
    ''' source pictures, and Image2 to Image5 are the targets.
    ''' </summary>
    Public Sub disp_turb_aux()
        Dim i_tlview, i_param As Short
        Dim ifail As Short
        Dim data As Single
        Dim wrk As Single

        For i_tlview = 0 To 2
            ' Turbine items 37 to 39 map to labels 0 to 2, so i_tlview 2 reads item 39 into
            ' Label1(2).
            i_param = 37 + i_tlview
            ifail = GETTRB(wrk, i_param)
            MainForm.CBStatic.turb_aux.Label1(i_tlview).Text = PRESSOUT2(wrk)
        Next i_tlview

        ' Items 33 to 36 drive Image2 to Image5 in turn. Only exact values of 1.0 or 0.0 change
        ' the pictures, and any other value leaves them as they are. The on state copies Image1(0)
        ' and Image1(1); the off state puts Image1(2) in slot 0 and Image1(0) in slot 1.
        ifail = GETTRB(data, 33)
        If data = 1.0# Then
            If MainForm.CBStatic.turb_aux.Image2(1).Image.Equals(MainForm.CBStatic.turb_aux.Image1(1).Image) = False Then
                MainForm.CBStatic.turb_aux.Image2(0).Image = MainForm.CBStatic.turb_aux.Image1(0).Image
                MainForm.CBStatic.turb_aux.Image2(1).Image = MainForm.CBStatic.turb_aux.Image1(1).Image
            End If
        ElseIf data = 0.0# Then
            ' Only slot 0 is tested against Image1(2) to detect that the off pair is already
            ' shown, which avoids reassigning both images.
            If MainForm.CBStatic.turb_aux.Image2(0).Image.Equals(MainForm.CBStatic.turb_aux.Image1(2).Image) = False Then
                MainForm.CBStatic.turb_aux.Image2(0).Image = MainForm.CBStatic.turb_aux.Image1(2).Image
                MainForm.CBStatic.turb_aux.Image2(1).Image = MainForm.CBStatic.turb_aux.Image1(0).Image
            End If
        End If
        ifail = GETTRB(data, 34)
        If data = 1.0# Then
            If MainForm.CBStatic.turb_aux.Image3(1).Image.Equals(MainForm.CBStatic.turb_aux.Image1(1).Image) = False Then
                MainForm.CBStatic.turb_aux.Image3(0).Image = MainForm.CBStatic.turb_aux.Image1(0).Image
                MainForm.CBStatic.turb_aux.Image3(1).Image = MainForm.CBStatic.turb_aux.Image1(1).Image
            End If
        ElseIf data = 0.0# Then
            If MainForm.CBStatic.turb_aux.Image3(0).Image.Equals(MainForm.CBStatic.turb_aux.Image1(2).Image) = False Then
                MainForm.CBStatic.turb_aux.Image3(0).Image = MainForm.CBStatic.turb_aux.Image1(2).Image
                MainForm.CBStatic.turb_aux.Image3(1).Image = MainForm.CBStatic.turb_aux.Image1(0).Image
            End If
        End If
        ifail = GETTRB(data, 35)
        If data = 1.0# Then
            If MainForm.CBStatic.turb_aux.Image4(1).Image.Equals(MainForm.CBStatic.turb_aux.Image1(1).Image) = False Then
                MainForm.CBStatic.turb_aux.Image4(0).Image = MainForm.CBStatic.turb_aux.Image1(0).Image
                MainForm.CBStatic.turb_aux.Image4(1).Image = MainForm.CBStatic.turb_aux.Image1(1).Image
            End If
        ElseIf data = 0.0# Then
            If MainForm.CBStatic.turb_aux.Image4(0).Image.Equals(MainForm.CBStatic.turb_aux.Image1(2).Image) = False Then
                MainForm.CBStatic.turb_aux.Image4(0).Image = MainForm.CBStatic.turb_aux.Image1(2).Image
                MainForm.CBStatic.turb_aux.Image4(1).Image = MainForm.CBStatic.turb_aux.Image1(0).Image
            End If
        End If
        ifail = GETTRB(data, 36)
        If data = 1.0# Then
            If MainForm.CBStatic.turb_aux.Image5(1).Image.Equals(MainForm.CBStatic.turb_aux.Image1(1).Image) = False Then
                MainForm.CBStatic.turb_aux.Image5(0).Image = MainForm.CBStatic.turb_aux.Image1(0).Image
                MainForm.CBStatic.turb_aux.Image5(1).Image = MainForm.CBStatic.turb_aux.Image1(1).Image
            End If
        ElseIf data = 0.0# Then
            If MainForm.CBStatic.turb_aux.Image5(0).Image.Equals(MainForm.CBStatic.turb_aux.Image1(2).Image) = False Then
                MainForm.CBStatic.turb_aux.Image5(0).Image = MainForm.CBStatic.turb_aux.Image1(2).Image
                MainForm.CBStatic.turb_aux.Image5(1).Image = MainForm.CBStatic.turb_aux.Image1(0).Image
            End If
        End If
    End Sub

End Module
