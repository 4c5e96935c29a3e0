Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Module PROCMDI

	''' <summary>
	''' Fills the ECC_CONTROL panel from two GETECC reads. The first (id 4) lands in the shared valu
	''' array and drives the flow labels, the valve percentages and four status image pairs. The
	''' second (id 6) lands in the local db array and drives the SI pressure and flow labels.
	''' </summary>
	Public Sub DISP_ECC_CTLR()

        ' Static keeps db's five values from one refresh to the next.
        Static db(4) As Single
		Dim id, I, j As Short
		Dim xa, ya, yaa As Single
		id = 4 : I = 0 : j = 0 'INPUT PARAMETER FOR FUNCTION CALL FOR MODULE ECC
		' Only valu(0) is passed, yet valu(1) through valu(9) are read below as results of this
		' call, so the call is relied on to fill the elements that follow it.
		Call GETECC(id, I, j, valu(0))
		MainForm.CBStatic.ECC_CONTROL.Label2.Text = FLOWOUT1(valu(0)) 'AUTO ECC FLOW
		MainForm.CBStatic.ECC_CONTROL.Label1(0).Text = FLOWOUT1(valu(1)) 'PUMP A FLOW
		MainForm.CBStatic.ECC_CONTROL.Label1(1).Text = FLOWOUT1(valu(2)) 'PUMP B FLOW
		' The % format multiplies by 100, so 0.425 shows as "42.5%". The value must be a fraction
		' of one, not a percentage.
		MainForm.CBStatic.ECC_CONTROL.Label1(2).Text = VB6.Format(valu(4), "##0.0%") 'VALVE % OPEN
		MainForm.CBStatic.ECC_CONTROL.Label1(3).Text = VB6.Format(valu(9), "##0.0%") 'VALVE % OPEN
		MainForm.CBStatic.ECC_CONTROL.Label1(5).Text = FLOWOUT1(valu(3)) 'COLD LEG FLOW
		xa = db(0) : ya = db(1) : yaa = db(3)
		id = 6 : I = 0 : j = 0
		Call GETECC(id, I, j, db(0))
		xa = db(0) : ya = db(1) : yaa = db(3)
		MainForm.CBStatic.ECC_CONTROL.Label1(4).Text = VB6.Format(db(0), "####0.") 'SI PRESS
		' The SI flow is db(3) scaled by 900, so 0.5 becomes 450 before formatting.
		MainForm.CBStatic.ECC_CONTROL.Label1(6).Text = VB6.Format(db(3) * 900.0, "####0.") 'SI FLOW
		' Each status flag picks a pair of images from the Image1 set. A 1 shows Image1(0) and
		' Image1(1), a 0 shows Image1(2) and Image1(0), and any other value leaves the pair as it
		' was. The Equals test checks whether the expected Image object is already assigned, so
		' the images are reassigned only when the state changes.
		If valu(5) = 1 Then
			If Not (MainForm.CBStatic.ECC_CONTROL.Image2.Item(1).Image.Equals(MainForm.CBStatic.ECC_CONTROL.Image1.Item(1).Image)) Then
				MainForm.CBStatic.ECC_CONTROL.Image2.Item(0).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(0).Image
				MainForm.CBStatic.ECC_CONTROL.Image2.Item(1).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(1).Image
			End If
		ElseIf valu(5) = 0 Then
			If Not (MainForm.CBStatic.ECC_CONTROL.Image2.Item(0).Image.Equals(MainForm.CBStatic.ECC_CONTROL.Image1.Item(2).Image)) Then
				MainForm.CBStatic.ECC_CONTROL.Image2.Item(0).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(2).Image
				MainForm.CBStatic.ECC_CONTROL.Image2.Item(1).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(0).Image
			End If
		End If
		If valu(6) = 1 Then
			If Not (MainForm.CBStatic.ECC_CONTROL.Image3.Item(1).Image.Equals(MainForm.CBStatic.ECC_CONTROL.Image1.Item(1).Image)) Then
				MainForm.CBStatic.ECC_CONTROL.Image3.Item(0).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(0).Image
				MainForm.CBStatic.ECC_CONTROL.Image3.Item(1).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(1).Image
			End If
		ElseIf valu(6) = 0 Then
			If Not (MainForm.CBStatic.ECC_CONTROL.Image3.Item(0).Image.Equals(MainForm.CBStatic.ECC_CONTROL.Image1.Item(2).Image)) Then
				MainForm.CBStatic.ECC_CONTROL.Image3.Item(0).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(2).Image
				MainForm.CBStatic.ECC_CONTROL.Image3.Item(1).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(0).Image
			End If
		End If
		If valu(7) = 1 Then
			If Not (MainForm.CBStatic.ECC_CONTROL.Image6.Item(1).Image.Equals(MainForm.CBStatic.ECC_CONTROL.Image1.Item(1).Image)) Then
				MainForm.CBStatic.ECC_CONTROL.Image6.Item(0).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(0).Image
				MainForm.CBStatic.ECC_CONTROL.Image6.Item(1).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(1).Image
			End If
		ElseIf valu(7) = 0 Then
			If Not (MainForm.CBStatic.ECC_CONTROL.Image6.Item(0).Image.Equals(MainForm.CBStatic.ECC_CONTROL.Image1.Item(2).Image)) Then
				MainForm.CBStatic.ECC_CONTROL.Image6.Item(0).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(2).Image
				MainForm.CBStatic.ECC_CONTROL.Image6.Item(1).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(0).Image
			End If
		End If
		' This flag also drives Image5, which gets Image1(0) on 1 or 0. On any other value Image5
		' switches to Image1(4) and both halves of Image4 get Image1(0). That third case is
		' guarded by Image5 alone.
		If valu(8) = 1 Then
			If Not (MainForm.CBStatic.ECC_CONTROL.Image4.Item(1).Image.Equals(MainForm.CBStatic.ECC_CONTROL.Image1.Item(1).Image)) Then
				MainForm.CBStatic.ECC_CONTROL.Image4.Item(0).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(0).Image
				MainForm.CBStatic.ECC_CONTROL.Image4.Item(1).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(1).Image
				MainForm.CBStatic.ECC_CONTROL.Image5.Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(0).Image
			End If
		ElseIf valu(8) = 0 Then
			If Not (MainForm.CBStatic.ECC_CONTROL.Image4.Item(0).Image.Equals(MainForm.CBStatic.ECC_CONTROL.Image1.Item(2).Image)) Then
				MainForm.CBStatic.ECC_CONTROL.Image4.Item(0).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(2).Image
				MainForm.CBStatic.ECC_CONTROL.Image4.Item(1).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(0).Image
				MainForm.CBStatic.ECC_CONTROL.Image5.Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(0).Image
			End If
        ElseIf Not (MainForm.CBStatic.ECC_CONTROL.Image5.Image.Equals(MainForm.CBStatic.ECC_CONTROL.Image1.Item(4).Image)) Then
            MainForm.CBStatic.ECC_CONTROL.Image5.Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(4).Image
            MainForm.CBStatic.ECC_CONTROL.Image4.Item(0).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(0).Image
            MainForm.CBStatic.ECC_CONTROL.Image4.Item(1).Image = MainForm.CBStatic.ECC_CONTROL.Image1.Item(0).Image
        End If
	End Sub
	
	''' <summary>
	''' Updates the feed_pmp panel: indicator colours from GETFED flags, GETISO percentages, GETDRM
	''' drum readings and the level setpoint box.
	''' </summary>
	Public Sub DISP_FEED_PMP()
		Dim pn, pnn, pnt As Short
		Dim change As Object
		Dim BB As Single
		
		' pn takes 0, 2 and 4, so GETFED is read at 3, 4 and 5, and each flag drives the label
		' pair pn and pn+1. A flag of 1 paints label pn in QBColor 12 (light red) and label pn+1
		' in QBColor 4 (red); any other value does the reverse. Only the label that should be
		' bright is checked, so colours are rewritten only when the state flips.
		For pn = 0 To 4 Step 2
            If GETFED((pn / 2) + 3) = 1 Then
                If Not (ColorTranslator.ToOle(MainForm.CBStatic.feed_pmp.Label1.Item(pn).ForeColor) = QBColor(12)) Then
                    MainForm.CBStatic.feed_pmp.Label1.Item(pn).ForeColor = ColorTranslator.FromOle(QBColor(12))
                    MainForm.CBStatic.feed_pmp.Label1.Item(pn + 1).ForeColor = ColorTranslator.FromOle(QBColor(4))
                End If
            Else
                If Not (ColorTranslator.ToOle(MainForm.CBStatic.feed_pmp.Label1.Item(pn + 1).ForeColor) = QBColor(12)) Then
                    MainForm.CBStatic.feed_pmp.Label1.Item(pn + 1).ForeColor = ColorTranslator.FromOle(QBColor(12))
                    MainForm.CBStatic.feed_pmp.Label1.Item(pn).ForeColor = ColorTranslator.FromOle(QBColor(4))
                End If
            End If
		Next pn
		For pn = 0 To 5
            ' Maps the six labels onto a 3-by-2 grid. For example, pn 4 gives pnn = 1 and pnt = 1,
            ' so Label3(4) shows GETISO(1, 1).
            pnn = Int(pn / 3) : pnt = pn Mod 3
            ' "00.0%" keeps two integer digits, so 0.05 shows as "05.0%".
            MainForm.CBStatic.feed_pmp.Label3.Item(pn).Text = VB6.Format(GETISO(pnt, pnn), "00.0%")
		Next pn
        MainForm.CBStatic.feed_pmp.Label10.Item(5).Text = VB6.Format(GETFED(0), "00.0%")
        MainForm.CBStatic.feed_pmp.Label10.Item(6).Text = VB6.Format(GETFED(10), "00.0%")
        ' GETFED(11) selects which of Label5(0) and Label5(1) is bright, using the same
        ' check-then-swap as the pump labels.
        If GETFED(11) = 1 Then
            If Not (ColorTranslator.ToOle(MainForm.CBStatic.feed_pmp.Label5.Item(0).ForeColor) = QBColor(12)) Then
                MainForm.CBStatic.feed_pmp.Label5.Item(1).ForeColor = ColorTranslator.FromOle(QBColor(4))
                MainForm.CBStatic.feed_pmp.Label5.Item(0).ForeColor = ColorTranslator.FromOle(QBColor(12))
            End If
        Else
            If Not (ColorTranslator.ToOle(MainForm.CBStatic.feed_pmp.Label5.Item(1).ForeColor) = QBColor(12)) Then
                MainForm.CBStatic.feed_pmp.Label5.Item(0).ForeColor = ColorTranslator.FromOle(QBColor(4))
                MainForm.CBStatic.feed_pmp.Label5.Item(1).ForeColor = ColorTranslator.FromOle(QBColor(12))
            End If
        End If
		' Int floors the value, so only a reading from 1 up to just under 2 counts as 1. A reading
		' of 0.99 falls to the other branch.
		pn = Int(GETFED(8))
        If pn = 1 Then
            If Not (ColorTranslator.ToOle(MainForm.CBStatic.feed_pmp.Label5.Item(2).BackColor) = QBColor(12)) Then
                MainForm.CBStatic.feed_pmp.Label5.Item(2).BackColor = ColorTranslator.FromOle(QBColor(12))
                MainForm.CBStatic.feed_pmp.Label5.Item(4).BackColor = ColorTranslator.FromOle(QBColor(4))
            End If
        Else
            If Not (ColorTranslator.ToOle(MainForm.CBStatic.feed_pmp.Label5.Item(2).BackColor) = QBColor(4)) Then
                MainForm.CBStatic.feed_pmp.Label5.Item(2).BackColor = ColorTranslator.FromOle(QBColor(4))
                MainForm.CBStatic.feed_pmp.Label5.Item(4).BackColor = ColorTranslator.FromOle(QBColor(12))
            End If
        End If
		' This indicator runs the opposite way to the one above: a 1 paints Label5(3) in QBColor
		' 4, and anything else paints it in QBColor 12.
		pn = Int(GETFED(9))
        If pn = 1 Then
            If Not (ColorTranslator.ToOle(MainForm.CBStatic.feed_pmp.Label5.Item(3).BackColor) = QBColor(4)) Then
                MainForm.CBStatic.feed_pmp.Label5.Item(3).BackColor = ColorTranslator.FromOle(QBColor(4))
            End If
        Else
            If Not (ColorTranslator.ToOle(MainForm.CBStatic.feed_pmp.Label5.Item(3).BackColor) = QBColor(12)) Then
                MainForm.CBStatic.feed_pmp.Label5.Item(3).BackColor = ColorTranslator.FromOle(QBColor(12))
            End If
        End If
        ' These five drum readings repeat what DISP_FEEDSYS_0 shows on feedsys_0 for GETDRM ids 0
        ' to 4, using the same output formatters.
        MainForm.CBStatic.feed_pmp.Label10.Item(0).Text = LEVLOUT1(GETDRM(2)) 'LEVEL
        MainForm.CBStatic.feed_pmp.Label10.Item(1).Text = PRESSOUT2(GETDRM(0)) 'PRESSURE
        MainForm.CBStatic.feed_pmp.Label10.Item(2).Text = TEMPOUT(GETDRM(1)) 'TEMPERATURE
        MainForm.CBStatic.feed_pmp.Label10.Item(3).Text = FLOWOUT1(GETDRM(3)) 'STEAM FLOW
        MainForm.CBStatic.feed_pmp.Label10.Item(4).Text = FLOWOUT1(GETDRM(4)) 'FEED FLOW
        MainForm.CBStatic.feed_pmp.Label10.Item(7).Text = FLOWOUT1(GETFED(1))
        ' While the level control box is not active, it shows GETFED(7) in black on white. While
        ' it is active, its text is left untouched, so what is being entered is not overwritten on
        ' each refresh, and the box is painted white on blue.
        If Not TEXT1_level_ctrl_ACTIVE Then
            MainForm.CBStatic.feed_pmp.Text1.ForeColor = ColorTranslator.FromOle(QBColor(0))
            MainForm.CBStatic.feed_pmp.Text1.BackColor = ColorTranslator.FromOle(QBColor(15))
            BB = GETFED(7)
            If focus_timer = 0 And change Then
                MainForm.CBStatic.feed_pmp.Check1.Focus()
                focus_timer = -1
            End If
            MainForm.CBStatic.feed_pmp.Text1.Text = LEVLOUT1(BB)
        Else
            MainForm.CBStatic.feed_pmp.Text1.ForeColor = ColorTranslator.FromOle(QBColor(15))
            MainForm.CBStatic.feed_pmp.Text1.BackColor = ColorTranslator.FromOle(QBColor(1))
        End If
	End Sub
	
	''' <summary>
	''' Fills the feedHTR_0 labels from GETDAR, GETTRB, GETFED, GETCND and GETBYS reads, including
	''' two sums built from several flows.
	''' </summary>
	Public Sub DISP_FEEDhtr()
		Dim ptr1, ptr2, id As Short
		Dim xa, tot, flw, fwsum As Single
        ' After each GETDAR or GETTRB call the value shown is read from xa. The result stored in
        ' ptr1 is never displayed.
        id = 6 : ptr1 = GETDAR(xa, id)
        MainForm.CBStatic.feedHTR_0.Label1.Item(15).Text = FLOWOUT1(xa)
        id = 19 : ptr1 = GETDAR(xa, id)
        MainForm.CBStatic.feedHTR_0.Label1.Item(16).Text = FLOWOUT1(xa)
        id = 26 : ptr1 = GETTRB(xa, id)
        MainForm.CBStatic.feedHTR_0.Label1.Item(0).Text = TEMPOUT(xa)
        id = 4 : ptr1 = GETDAR(xa, id)
        MainForm.CBStatic.feedHTR_0.Label1.Item(1).Text = TEMPOUT(xa)
        ' ptr2 runs from 2 to 4 and reads GETTRB ids 23 to 25 into the labels with the same index.
        For ptr2 = 2 To 4
            id = ptr2 + 21 : ptr1 = GETTRB(xa, id)
            MainForm.CBStatic.feedHTR_0.Label1.Item(ptr2).Text = TEMPOUT(xa)
        Next ptr2
        MainForm.CBStatic.feedHTR_0.Label1.Item(6).Text = FLOWOUT1(GETFED(1))
        id = 17 : ptr1 = GETDAR(xa, id)
        MainForm.CBStatic.feedHTR_0.Label1.Item(5).Text = FLOWOUT1(xa)
        fwsum = 0 'feed flow integration
        ' ptr2 runs from 7 to 9 and reads GETFED ids 15 to 17. Each value is shown and also added
        ' to fwsum, which feeds the condenser flow below.
        For ptr2 = 7 To 9
            id = ptr2 + 8 : flw = GETFED(id)
            MainForm.CBStatic.feedHTR_0.Label1.Item(ptr2).Text = FLOWOUT1(flw)
            fwsum = fwsum + flw
        Next ptr2
        id = 8 : ptr1 = GETDAR(xa, id)
        MainForm.CBStatic.feedHTR_0.Label1.Item(10).Text = FLOWOUT1(xa)
        'total feedflow
        tot = 0
        ' The total adds GETFED 18, 19 and 20 here, then GETFED 6 on the next line.
        For ptr2 = 18 To 20
            tot = tot + GETFED(ptr2)
        Next ptr2
        id = 6 : tot = tot + GETFED(id)
        ' tot must be displayed here, before it is reused for the condenser flow below.
        MainForm.CBStatic.feedHTR_0.Label1.Item(11).Text = FLOWOUT1(tot)
        'extraction steam flow
        id = 12 : ptr1 = GETTRB(xa, id)
        id = 29
        ' The condenser flow adds the GETTRB id 12 value held in xa, fwsum from the loop above,
        ' GETCND(29) and GETBYS(1). For example, 100 + 60 + 20 + 5 gives 175.
        tot = xa + fwsum + GETCND(id) + GETBYS(1) 'flow to condenser
        MainForm.CBStatic.feedHTR_0.Label1.Item(12).Text = FLOWOUT1(tot)
        id = 3 : ptr1 = GETDAR(xa, id)
        MainForm.CBStatic.feedHTR_0.Label1.Item(13).Text = LEVLOUT1(xa)
        id = 34
        MainForm.CBStatic.feedHTR_0.Label1.Item(14).Text = LEVLOUT1(GETCND(id))
	End Sub
	
	''' <summary>
	''' Shows drum pressure, temperature, level and flows from GETDRM ids 0 to 4, plus five GETFED
	''' values, on feedsys_0. id only serves as the argument to each call.
	''' </summary>
	Public Sub DISP_FEEDSYS_0()
		Dim id As Short
		id = 0 : MainForm.CBStatic.feedsys_0.Label3.Item(0).Text = PRESSOUT2(GETDRM(id)) 'PRES
		id = 1 : MainForm.CBStatic.feedsys_0.Label3.Item(1).Text = TEMPOUT(GETDRM(id)) 'TEMP
		id = 2 : MainForm.CBStatic.feedsys_0.Label3.Item(2).Text = LEVLOUT1(GETDRM(id)) 'LEVEL
		id = 3 : MainForm.CBStatic.feedsys_0.Label3.Item(3).Text = FLOWOUT1(GETDRM(id)) 'STEAM FLOW
		id = 4 : MainForm.CBStatic.feedsys_0.Label3.Item(4).Text = FLOWOUT1(GETDRM(id)) 'feed flow
		' GETFED 0, 10 and 14 are formatted as fractions with %, so 0.8 shows as "80.0%", while
		' GETFED 1 and 6 go through the flow formatter.
		id = 0 : MainForm.CBStatic.feedsys_0.Label3.Item(5).Text = VB6.Format(GETFED(id), "##0.0%")
		id = 1 : MainForm.CBStatic.feedsys_0.Label3.Item(6).Text = FLOWOUT1(GETFED(id))
        id = 6 : MainForm.CBStatic.feedsys_0.Label3.Item(7).Text = FLOWOUT1(GETFED(id))
        id = 10 : MainForm.CBStatic.feedsys_0.Label3.Item(8).Text = VB6.Format(GETFED(id), "##0.0%")
        id = 14 : MainForm.CBStatic.feedsys_0.Label3.Item(9).Text = VB6.Format(GETFED(id), "##0.0%")
	End Sub
End Module
