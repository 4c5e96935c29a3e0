' Refreshes two operator panels on MainForm.CBStatic from simulator values: disp_rx_control fills
' the RX_CONTROL panel's percentage labels and mode indicators, and disp_scemat_0 fills the
' SCEMAT_0 schematic's equipment pictures and value labels. Values come from module arrays and
' accessor calls such as GETAUT, GETDAR, GETCND and GETFED. Each value is then written as
' formatted text or turned into an on/off picture by copying one of the stock images kept in image
' arrays on the same panel. Both routines set control properties directly, so under Windows Forms
' they must run on the thread that owns MainForm.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Module PROCMDI
    ''' <summary>
    ''' Shown by disp_rx_control divided by maxiterates as a percentage. Being Private, it can be
    ''' set only by code inside the PROCMDI module.
    ''' </summary>
    Private AVGERR As Single
    Public Sub disp_rx_control()
        Dim lPARAM, work1 As Single
        Dim I, id As Short
        Dim i1, i2 As Short
        ' The "##0.0%" format multiplies by 100 and keeps one decimal, so a ratio of 0.1234 shows
        ' as "12.3%".
        MainForm.CBStatic.RX_CONTROL.Label5.Text = VB6.Format(AVGRAT / maxiterates, "##0.0%")
        MainForm.CBStatic.RX_CONTROL.Label7.Text = VB6.Format(avgchp, "##0.0%")
        MainForm.CBStatic.RX_CONTROL.Label9.Text = VB6.Format(FLX, "##0.0%")
        ' Base-10 logarithm by change of base. The 1e-10 offset keeps Log away from zero when FLX
        ' is 0, so the label then shows -10.00 instead of negative infinity.
        MainForm.CBStatic.RX_CONTROL.Label16.Text = VB6.Format(System.Math.Log(FLX + 0.0000000001) / System.Math.Log(10), "0.00")
        id = -1 : I = -1
        MainForm.CBStatic.RX_CONTROL.Label19.Text = VB6.Format(GETBUN(id, I), "##0.0%")
        MainForm.CBStatic.RX_CONTROL.Label4.Text = VB6.Format(GETSPT, "##0.0%")
        MainForm.CBStatic.RX_CONTROL.Label3.Text = VB6.Format(AVGERR / maxiterates, "##0.0%")
        'AUTO     =          ON    OFF'
        'SP CNT   =             BEFORE'
        'SC BLK  =          ON    OFF'
        'SAMP     =          ON    OFF'
        'PARAM 1 = AUTO-MAN
        'PARAM 2-3 BUTTONS
        'PARAM 0 = NO AUTOSP COUNT
        'PARAM 1 = AUTOSP COUNT
        id = 3
        ' GETAUT(3) is tested as a Boolean here, so any nonzero result selects the "on" image
        ' Image1(1) and zero selects Image1(3).
        If GETAUT(id) Then
            ' Image5.Image is reassigned only when it differs from the wanted stock image, so an
            ' unchanged state causes no repaint on each refresh.
            If Not MainForm.CBStatic.RX_CONTROL.Image5.Image.Equals(MainForm.CBStatic.RX_CONTROL.Image1.Item(1).Image) Then _
            MainForm.CBStatic.RX_CONTROL.Image5.Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(1).Image
        Else
            If Not MainForm.CBStatic.RX_CONTROL.Image5.Image.Equals(MainForm.CBStatic.RX_CONTROL.Image1.Item(3).Image) Then _
            MainForm.CBStatic.RX_CONTROL.Image5.Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(3).Image
        End If
        id = 1
        ' Unlike the id 3 test above, only an exact result of 1 counts as on. Any other value,
        ' including 2 or -1, takes the OFF branch.
        Select Case GETAUT(id)
            Case 1
                ' Each indicator is a pair of pictures. On means item 0 gets Image1(0) and item 1
                ' gets Image1(1). Off means item 0 gets Image1(2) and item 1 gets Image1(0). Only
                ' one member of the pair is checked before both are rewritten, so both must always
                ' be set together.
                If Not MainForm.CBStatic.RX_CONTROL.Image2.Item(1).Image.Equals(MainForm.CBStatic.RX_CONTROL.Image1.Item(1).Image) Then
                    MainForm.CBStatic.RX_CONTROL.Image2.Item(0).Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(0).Image
                    MainForm.CBStatic.RX_CONTROL.Image2.Item(1).Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(1).Image
                End If
                MainForm.CBStatic.RX_CONTROL.Label13.Text = "ON"
            Case Else
                If Not MainForm.CBStatic.RX_CONTROL.Image2.Item(0).Image.Equals(MainForm.CBStatic.RX_CONTROL.Image1.Item(2).Image) Then
                    MainForm.CBStatic.RX_CONTROL.Image2.Item(0).Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(2).Image
                    MainForm.CBStatic.RX_CONTROL.Image2.Item(1).Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(0).Image
                End If
                MainForm.CBStatic.RX_CONTROL.Label13.Text = "OFF"
        End Select
        id = 2
        ' Same paired-picture scheme as id 1, drawn into Image4, with on meaning GETAUT(2) returns
        ' exactly 1.
        If GETAUT(id) = 1 Then
            If Not MainForm.CBStatic.RX_CONTROL.Image4.Item(1).Image.Equals(MainForm.CBStatic.RX_CONTROL.Image1.Item(1).Image) Then
                MainForm.CBStatic.RX_CONTROL.Image4.Item(0).Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(0).Image
                MainForm.CBStatic.RX_CONTROL.Image4.Item(1).Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(1).Image
            End If
        Else
            If Not MainForm.CBStatic.RX_CONTROL.Image4.Item(0).Image.Equals(MainForm.CBStatic.RX_CONTROL.Image1.Item(2).Image) Then
                MainForm.CBStatic.RX_CONTROL.Image4.Item(0).Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(2).Image
                MainForm.CBStatic.RX_CONTROL.Image4.Item(1).Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(0).Image
            End If
        End If
        ' GTTCOR drives the third pair, Image3, with the same on/off image assignment, tested as a
        ' Boolean.
        If GTTCOR Then
            If Not MainForm.CBStatic.RX_CONTROL.Image3.Item(1).Image.Equals(MainForm.CBStatic.RX_CONTROL.Image1.Item(1).Image) Then
                MainForm.CBStatic.RX_CONTROL.Image3.Item(0).Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(0).Image
                MainForm.CBStatic.RX_CONTROL.Image3.Item(1).Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(1).Image
            End If
        Else
            If Not MainForm.CBStatic.RX_CONTROL.Image3.Item(0).Image.Equals(MainForm.CBStatic.RX_CONTROL.Image1.Item(2).Image) Then
                MainForm.CBStatic.RX_CONTROL.Image3.Item(0).Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(2).Image
                MainForm.CBStatic.RX_CONTROL.Image3.Item(1).Image = MainForm.CBStatic.RX_CONTROL.Image1.Item(0).Image
            End If
        End If
    End Sub
    Public Sub disp_scemat_0()
        Dim lPARAM, work1, work2 As Single
        Dim I, id As Short
        ' Pictures 0-2 show CIRPMP(0..2) using the Image1 pair. A value above 0.5 picks item 1,
        ' and 0.5 or less picks item 0.
        For I = 0 To 2
            If CIRPMP(I) > 0.5 Then
                MainForm.CBStatic.SCEMAT_0.Picture1.Item(I).Image = MainForm.CBStatic.SCEMAT_0.Image1.Item(1).Image
            Else
                MainForm.CBStatic.SCEMAT_0.Picture1.Item(I).Image = MainForm.CBStatic.SCEMAT_0.Image1.Item(0).Image
            End If
        Next I
        ' Pictures 3-5 use CIRPMP(3..5) with the Image2 pair.
        For I = 3 To 5
            If CIRPMP(I) > 0.5 Then
                MainForm.CBStatic.SCEMAT_0.Picture1.Item(I).Image = MainForm.CBStatic.SCEMAT_0.Image2.Item(1).Image
            Else
                MainForm.CBStatic.SCEMAT_0.Picture1.Item(I).Image = MainForm.CBStatic.SCEMAT_0.Image2.Item(0).Image
            End If
        Next I
        ' Pictures 6-8 map to GETFED(3..5) through the offset I - 3. For example, picture 7 reads
        ' GETFED(4).
        For I = 6 To 8
            If GETFED(I - 3) > 0.5 Then
                MainForm.CBStatic.SCEMAT_0.Picture1.Item(I).Image = MainForm.CBStatic.SCEMAT_0.Image2.Item(1).Image
            Else
                MainForm.CBStatic.SCEMAT_0.Picture1.Item(I).Image = MainForm.CBStatic.SCEMAT_0.Image2.Item(0).Image
            End If
        Next I
        ' Pictures 17-18 map to GETCND(6..7) through I - 11.
        For I = 17 To 18
            If GETCND(I - 11) > 0.5 Then
                MainForm.CBStatic.SCEMAT_0.Picture1.Item(I).Image = MainForm.CBStatic.SCEMAT_0.Image3.Item(1).Image
            Else
                MainForm.CBStatic.SCEMAT_0.Picture1.Item(I).Image = MainForm.CBStatic.SCEMAT_0.Image3.Item(0).Image
            End If
        Next I
        ' Pictures 9-11 map to GETCND(12..14) through I + 3, using the Image1 pair.
        For I = 9 To 11
            If GETCND(I + 3) > 0.5 Then
                MainForm.CBStatic.SCEMAT_0.Picture1.Item(I).Image = MainForm.CBStatic.SCEMAT_0.Image1.Item(1).Image
            Else
                MainForm.CBStatic.SCEMAT_0.Picture1.Item(I).Image = MainForm.CBStatic.SCEMAT_0.Image1.Item(0).Image
            End If
        Next I
        ' PMPVLV(0) serves as the output slot for both GETSDC calls, so each result is tested
        ' before the next call overwrites it.
        Call GETSDC(1, PMPVLV(0))
        If PMPVLV(0) > 0.5 Then
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(19).Image = MainForm.CBStatic.SCEMAT_0.Image6.Item(1).Image
        Else
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(19).Image = MainForm.CBStatic.SCEMAT_0.Image6.Item(0).Image
        End If
        Call GETSDC(2, PMPVLV(0))
        If PMPVLV(0) > 0.5 Then
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(20).Image = MainForm.CBStatic.SCEMAT_0.Image7.Item(1).Image
        Else
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(20).Image = MainForm.CBStatic.SCEMAT_0.Image7.Item(0).Image
        End If
        ' The return value kept in id is not used. The displayed quantity is lPARAM as it stands
        ' after GETDAR with index 22, and index 23 follows the same pattern.
        id = GETDAR(lPARAM, 22)
        If lPARAM > 0.5 Then
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(15).Image = MainForm.CBStatic.SCEMAT_0.Image4.Item(1).Image
        Else
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(15).Image = MainForm.CBStatic.SCEMAT_0.Image4.Item(0).Image
        End If
        id = GETDAR(lPARAM, 23)
        If lPARAM > 0.5 Then
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(16).Image = MainForm.CBStatic.SCEMAT_0.Image5.Item(1).Image
        Else
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(16).Image = MainForm.CBStatic.SCEMAT_0.Image5.Item(0).Image
        End If
        ' Two-decimal percent: 0.01234 shows as "1.23%".
        MainForm.CBStatic.SCEMAT_0.Label1.Item(21).Text = VB6.Format(HEPAGT(3), "##0.00%")
        id = GETDAR(lPARAM, 24)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(17).Text = VB6.Format(lPARAM, "##0.0%")
        id = GETDAR(lPARAM, 25)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(18).Text = VB6.Format(lPARAM, "##0.0%")
        id = GETDAR(lPARAM, 20)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(19).Text = FLOWOUT1(lPARAM)
        id = GETDAR(lPARAM, 21)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(20).Text = FLOWOUT1(lPARAM)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(22).Text = FLOWOUT1(GETFED(1))
        id = GETDAR(lPARAM, 17)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(23).Text = FLOWOUT1(lPARAM)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(24).Text = FLOWOUT1(GETCND(29))
        id = GETTRB(lPARAM, 10)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(25).Text = FLOWOUT1(lPARAM)
        I = GETDAR(lPARAM, 8)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(26).Text = FLOWOUT1(lPARAM)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(27).Text = FLOWOUT1(GETFED(6))
        lPARAM = IXCLGT(7)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(28).Text = VB6.Format(lPARAM, "##0.00%")
        lPARAM = IXCLGT(15)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(29).Text = VB6.Format(lPARAM, "##0.00%")
        work1 = IXCLGT(3)
        work2 = IXCLGT(13)
        ' A negative IXCLGT(13) shows "REGEN" whatever IXCLGT(3) holds. Otherwise a negative
        ' IXCLGT(3) is displayed as zero flow. For example, IXCLGT(13) = 0.1 with IXCLGT(3) = -5
        ' shows FLOWOUT1(0).
        If work2 < 0.0 Then
            MainForm.CBStatic.SCEMAT_0.Label1.Item(30).Text = "REGEN"
        ElseIf work1 < 0.0 Then
            MainForm.CBStatic.SCEMAT_0.Label1.Item(30).Text = FLOWOUT1(0)
        Else
            MainForm.CBStatic.SCEMAT_0.Label1.Item(30).Text = FLOWOUT1(work1)
        End If
        work1 = IXCLGT(4)
        work2 = IXCLGT(14)
        ' Second unit, same rule with IXCLGT(14) deciding REGEN and IXCLGT(4) giving the flow.
        If work2 < 0.0 Then
            MainForm.CBStatic.SCEMAT_0.Label1.Item(31).Text = "REGEN"
        ElseIf work1 < 0.0 Then
            MainForm.CBStatic.SCEMAT_0.Label1.Item(31).Text = FLOWOUT1(0)
        Else
            MainForm.CBStatic.SCEMAT_0.Label1.Item(31).Text = FLOWOUT1(work1)
        End If
        MainForm.CBStatic.SCEMAT_0.Label1.Item(32).Text = FLOWOUT3(GETCND(23))
        id = GETDAR(lPARAM, 3)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(2).Text = LEVLOUT1(lPARAM)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(3).Text = LEVLOUT1(GETCND(34))
        ' Both GETSDP calls receive SDTEMP(0), so labels 4 and 5 must be formatted before the
        ' second call, which uses selector 2.
        Call GETSDP(1, SDTEMP(0), 1)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(4).Text = TEMPOUT(SDTEMP(0))
        MainForm.CBStatic.SCEMAT_0.Label1.Item(5).Text = TEMPOUT(SDTEMP(1))
        Call GETSDP(1, SDTEMP(0), 2)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(6).Text = TEMPOUT(SDTEMP(0))
        MainForm.CBStatic.SCEMAT_0.Label1.Item(7).Text = TEMPOUT(SDTEMP(1))
        ' Labels 0 and 1 both show GETDRM(2), and labels 11 and 12 below both show GETDRM(4).
        MainForm.CBStatic.SCEMAT_0.Label1.Item(0).Text = LEVLOUT1(GETDRM(2))
        MainForm.CBStatic.SCEMAT_0.Label1.Item(1).Text = LEVLOUT1(GETDRM(2))
        MainForm.CBStatic.SCEMAT_0.Label1.Item(8).Text = PRESSOUT2(GETDRM(0))
        MainForm.CBStatic.SCEMAT_0.Label1.Item(9).Text = TEMPOUT(GETDRM(1))
        MainForm.CBStatic.SCEMAT_0.Label1.Item(10).Text = FLOWOUT1(GETDRM(3))
        MainForm.CBStatic.SCEMAT_0.Label1.Item(11).Text = FLOWOUT1(GETDRM(4))
        MainForm.CBStatic.SCEMAT_0.Label1.Item(12).Text = FLOWOUT1(GETDRM(4))
        I = GETTRB(lPARAM, 9)
        ' "###0" rounds to a whole number with no separators, so 1799.6 shows as "1800 RPM".
        MainForm.CBStatic.SCEMAT_0.Label1.Item(13).Text = VB6.Format(lPARAM, "###0") & " RPM"
        I = GETTRB(lPARAM, 15)
        MainForm.CBStatic.SCEMAT_0.Label1.Item(14).Text = VB6.Format(lPARAM, "###0") & " MW"
        ' Labels 15-16 and pictures 12-14 read valu after this call. Label 16 sums valu(1) and
        ' valu(2), and valu(5) to valu(7) use the same 0.5 on/off threshold as the other pictures.
        Call GETECC(4, 0, 0, valu(0))
        MainForm.CBStatic.SCEMAT_0.Label1.Item(15).Text = FLOWOUT1(valu(3))
        MainForm.CBStatic.SCEMAT_0.Label1.Item(16).Text = FLOWOUT1(valu(1) + valu(2))
        If valu(5) > 0.5 Then
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(13).Image = MainForm.CBStatic.SCEMAT_0.Image4.Item(1).Image
        Else
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(13).Image = MainForm.CBStatic.SCEMAT_0.Image4.Item(0).Image
        End If
        If valu(6) > 0.5 Then
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(14).Image = MainForm.CBStatic.SCEMAT_0.Image5.Item(1).Image
        Else
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(14).Image = MainForm.CBStatic.SCEMAT_0.Image5.Item(0).Image
        End If
        If valu(7) > 0.5 Then
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(12).Image = MainForm.CBStatic.SCEMAT_0.Image8.Item(1).Image
        Else
            MainForm.CBStatic.SCEMAT_0.Picture1.Item(12).Image = MainForm.CBStatic.SCEMAT_0.Image8.Item(0).Image
        End If
    End Sub
End Module
