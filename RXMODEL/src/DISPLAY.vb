' Draws the ten trend traces in the trend window and keeps its labels, menus and title in step
' with the model, taking all trend data from routines in a native library. INIT_TRENDS runs before
' drawing: it reads the picture box size into max_x_value and ytop_value and passes them to GRFMAX
' and then GRINIT. DISPLAY_TRENDSV opens the window, labels it and calls START_TRENDSv for a full
' redraw. DO_TRENDSV1 redraws one trend per call, with TNUM choosing which. Redraws work on bitmap
' copies that are merged by color rank, given borders and put back into the controls on their own
' thread, and TROFF shifts every trace vertically.
Imports Microsoft.VisualBasic.Compatibility

Module DISPLAY

    ''' <summary>
    ''' Vertical offset subtracted from every segment's y position. DISPLAY_TRENDSV sets it to 0,
    ''' but START_TRENDSv sets it to -5 right after, so traces drawn after opening sit 5 pixels
    ''' lower.
    ''' </summary>
    Dim TROFF As Short

    Public max_x_value As Short
    Public ytop_value As Short
    Public XDOT_value As Short
    ''' <summary>
    ''' Zero-based index of the trend DO_TRENDSV1 draws next; it cycles 0 to 9.
    ''' </summary>
    Public TNUM As Short

    Declare Sub MessageBeep Lib "User" (ByVal wAlert As Short)
    Declare Function sndPlaySound Lib "mmsystem" Alias "sndPlaySound" (ByVal sound_name As String, ByVal snd_flag As Short) As Short
    ''' <summary>
    ''' Most of these native routines take their trend number by reference as a 16-bit value, so
    ''' callers pass Short variables.
    ''' </summary>
    Declare Function GETLOC Lib "chrnob_32.dll" (ByRef GR As Short) As Short
    Declare Function GETPCL Lib "chrnob_32.dll" (ByRef GR As Short) As Short
    Declare Function GETRGB Lib "chrnob_32.dll" (ByRef COL As Integer) As Integer
    Declare Function GETPPX Lib "chrnob_32.dll" (ByRef I As Short) As Short
    Declare Sub SETPLT Lib "chrnob_32.dll" (ByRef I As Short)
    Declare Sub GRINIT Lib "chrnob_32.dll" ()
    Declare Sub GRFMAX Lib "chrnob_32.dll" (ByRef XM As Short, ByRef YT As Short, ByRef XD As Short)
    Declare Function GETYS Lib "chrnob_32.dll" (ByRef GR As Short, ByRef XD As Short, ByRef XM As Short, ByRef LY1 As Short, ByRef LY2 As Short) As Short
    Declare Sub GETPEN Lib "chrnob_32.dll" (ByRef LY2 As Short)
    Declare Sub GRAFIT Lib "chrnob_32.dll" ()
    Declare Sub GRAPHS Lib "chrnob_32.dll" ()
    Declare Sub GTPNAM Lib "chrnob_32.dll" (ByRef n As Short, ByVal lp As String)
    Declare Sub GTPUNI Lib "chrnob_32.dll" (ByRef n As Short, ByVal lp As String)

    Declare Function GETUNI Lib "chrnob_32.dll" () As Short
    Declare Sub SETUNI Lib "chrnob_32.dll" (ByRef I As Short)
    Declare Sub GETALR Lib "chrnob_32.dll" (ByRef ASTATE As Object)
    Declare Sub setack Lib "chrnob_32.dll" Alias "setack" (ByRef I As Short)
    Declare Function GETONE Lib "chrnob_32.dll" () As Short

    Sub DISPLAY_TRENDSV(ByRef flag As Short)

        ' A missing or disposed window is rebuilt before it is shown. INIT_TRENDS closes it, so
        ' this case comes up after start-up.
        If MainForm.TrendsStatic Is Nothing Then
            MainForm.TrendsStatic = New TRENDSv
        Else
            If MainForm.TrendsStatic.IsDisposed Then MainForm.TrendsStatic = New TRENDSv
        End If
        VB6.ShowForm(MainForm.TrendsStatic)
        MainForm.TrendsStatic.WindowState = FormWindowState.Normal
        MainForm.TrendsStatic.Size = New Size(368, 203)
        TROFF = 0
        LABL_TRENDS(0, 9)
        ' START_TRENDSv resets TROFF to -5, so the 0 set just above does not last.
        START_TRENDSv(flag)
        ' In this mode the static window is hidden and an SDISPLAY is set up with the same label
        ' range and flag.
        If MainForm.model_timer.blnDoSoonerstyleTrends Then
            MainForm.TrendsStatic.Hide()
            MainForm.STrends = New SDISPLAY
            MainForm.STrends.Label_Init(0, 9)
            MainForm.STrends.InitTrends(flag)
        End If
    End Sub

    Sub do_model_timer_menu(ByRef m As Short, ByRef V As Boolean)

        ' The four malfunction items act as a radio group, so only the item matching m (0 to 3) is
        ' checked. V set to True checks Video_off.
        With model_timer
            .m_fr_it.Checked = (m = 3)
            .m_us_it.Checked = (m = 2)
            .m_ra_it.Checked = (m = 1)
            .m_of_it.Checked = (m = 0)

            .Video_off.Checked = V
            .Video_on.Checked = Not V

            Dim s As String = Window_title
            ' For example, m = 2 and V = False give the title followed by "  (Malfunctions On - 2)
            ' (with Video)".
            If m = 0 Then
                s = s & "  (Malfunctions Off)"
            Else
                s = s & "  (Malfunctions On - " & VB6.Format(m, "0") & ")"
            End If

            If Not V Then s = s & "  (with Video)"
            MainForm.Text = s
        End With
    End Sub

    Sub do_video_menu()

    End Sub

    Sub DO_TRENDSV()

        ' Static buffers that GETYS fills. They are passed by their first element and kept between
        ' calls.
        Static LY1(100) As Short
        Static LY2(100) As Short
        Static IND(10) As Short
        Dim IC As Integer
        Dim ITSH As Short
        Dim N As Short

        Dim XD As Short
        Dim XM As Short
        Dim X1 As Short
        Dim X2 As Short
        Static Y3 As Short
        Static dY As Short
        GRAPHS()
        GRAFIT()
        For N = 1 To 10

            ' GETPCL gives the trend's pen color number, and GETRGB turns it into an OLE color for
            ' the pen.
            IC = GETPCL(N)
            IC = GETRGB(IC)
            ITSH = GETLOC(N)

            XDOT_value = GETYS(N, XD, XM, LY1(0), LY2(0))

            GETPEN(IND(0))
            ' Both ends of the marker line are put at the same x, measured back from the right
            ' edge (ytop_value) by that trend's GETPEN value.
            MainForm.TrendsStatic.TREND_PEN(N - 1).X1 = ytop_value - IND(N - 1) + 1
            MainForm.TrendsStatic.TREND_PEN(N - 1).X2 = ytop_value - IND(N - 1) + 1
            Dim p As Pen = New Pen(ColorTranslator.FromOle(IC))
            ' CreateGraphics draws straight onto the control, so these lines are not kept when the
            ' control repaints.
            Dim g As System.Drawing.Graphics = MainForm.TrendsStatic.Picture1.CreateGraphics()

            For J As Short = 1 To ITSH
                ' x positions are mirrored from the right edge. For example, with ytop_value 348
                ' and LY1 value 48, x is 300.
                X2 = ytop_value - LY1(J - 1)
                X1 = ytop_value - LY2(J - 1)
                ' Each segment is XD pixels tall. For a J below ITSH, the line is drawn at band
                ' ITSH-J and, from J = 2 on, again at band ITSH-J+1; the last J is drawn only at
                ' its +1 band. With XD = 3, ITSH = 4 and TROFF = 0, J = 1 gives Y3 = 9 and dY = 6.
                If J < ITSH Then
                    Y3 = (XD * (ITSH - J)) - TROFF
                    dY = Y3 - XD
                    g.DrawLine(p, X2, Y3, X1, dY)

                    If J > 1 Then

                        Y3 = (XD * ((ITSH - J) + 1)) - TROFF
                        dY = Y3 - XD
                        g.DrawLine(p, X2, Y3, X1, dY)

                    End If
                Else


                    Y3 = (XD * ((ITSH - J) + 1)) - TROFF
                    dY = Y3 - XD
                    g.DrawLine(p, X2, Y3, X1, dY)

                End If

            Next
            p.Dispose()
            g.Dispose()

        Next

    End Sub

    ''' <summary>
    ''' Replaces every pixel whose ARGB exactly equals col with colFill. It is used to erase a
    ''' trend's old trace before that trend is redrawn.
    ''' </summary>
    Sub ClearColorFromTrends(ByVal col As Color, ByVal colFill As Color, ByRef bit As Bitmap)
        For x As Integer = 0 To bit.Width - 1
            For y As Integer = 0 To bit.Height - 1
                If bit.GetPixel(x, y).ToArgb = col.ToArgb Then
                    bit.SetPixel(x, y, colFill)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Paints 4-pixel bands (columns 0 to 3, the last 4 columns and the last 4 rows) and leaves the
    ''' top row alone. The bitmap needs to be at least 4 pixels wide and tall, or SetPixel throws.
    ''' </summary>
    Sub DrawBorder(ByVal c As Color, ByRef bit As Bitmap)
        Dim NTPTX As Integer = 0
        Dim NTPTY As Integer = 0
        'left 3 w
        For NTPTX = 0 To 3
            For NTPTY = 0 To bit.Height - 1
                bit.SetPixel(NTPTX, NTPTY, c)
            Next
        Next
        'right 3 w
        For NTPTX = bit.Width - 4 To bit.Width - 1
            For NTPTY = 0 To bit.Height - 1
                bit.SetPixel(NTPTX, NTPTY, c)
            Next
        Next
        'bottom 3 w
        For NTPTX = 0 To bit.Width - 1
            For NTPTY = bit.Height - 4 To bit.Height - 1
                bit.SetPixel(NTPTX, NTPTY, c)
            Next
        Next

    End Sub

    Private Delegate Sub UpdateTop(ByRef bit2 As Bitmap, ByVal bit As Bitmap, ByVal P As Pen)
    ''' <summary>
    ''' Paints the top strip bit2 as vertical lines, taking colors from rows 5 and 6 of the trend
    ''' image bit. A column whose left neighbor is colored where the pixels around it are black gets
    ''' a 3-pixel line in that color, and the loop then skips one extra column. Any other column
    ''' gets a 1-pixel gray line. Columns 0 to 5 are repainted gray at the end.
    ''' </summary>
    Sub ColorTopBorder(ByRef bit2 As Bitmap, ByVal bit As Bitmap, ByVal P As Pen)
        Dim g As Graphics = Graphics.FromImage(bit2)
        Dim NTPT As Integer = 5
        Dim colAbove As Color
        Dim colAbove2 As Color
        Dim colBelow As Color
        For NTPT = 5 To bit.Width - 6
            colAbove = bit.GetPixel(Math.Max(0, NTPT - 1), 5)
            colAbove2 = bit.GetPixel(Math.Max(0, NTPT - 2), 5)
            colBelow = bit.GetPixel(Math.Min(bit.Width - 1, NTPT), 5)
            Dim colBelow2 As Color = bit.GetPixel(Math.Min(bit.Width - 1, NTPT), 6)
            Dim colAbove2Below As Color = bit.GetPixel(Math.Max(0, NTPT - 2), 6)
            Dim colblack As Color = Color.FromArgb(255, 0, 0, 0)
            If colAbove <> colblack And colAbove2 <> colblack And colBelow = colblack And colBelow2 = colblack Then
                P.Color = colAbove
            ElseIf colAbove <> colblack And colBelow <> colblack And colAbove2 = colblack And colAbove2Below = colblack Then
                P.Color = colAbove
            ElseIf colAbove <> colblack And colAbove2 = colblack And colBelow = colblack Then
                P.Color = colAbove
            Else
                P.Color = Color.Gray
            End If
            If P.Color <> Color.Gray Then
                P.Width = 3
            Else
                P.Width = 1
            End If
            g.DrawLine(P, NTPT, 0, NTPT, bit2.Height)
            If P.Color <> Color.Gray Then
                ' Together with Next this moves two columns on, so a 3-pixel colored line is not
                ' overdrawn right away.
                NTPT += 1
            End If
        Next
        Dim grayPen As New Pen(Color.Gray, 1)
        For NTPT = 0 To 5
            g.DrawLine(grayPen, NTPT, 0, NTPT, bit2.Height)
        Next
        grayPen.Dispose()
        g.Dispose()
    End Sub

    Sub UpdateFromOld(ByRef bit As Bitmap, ByVal bitOriginal As Bitmap)
        Dim ColOriginal As Color
        Dim colNew As Color


        ' Priority ranking: a later position wins. Colors missing from the list, such as black,
        ' rank -1 and lose to any listed color.
        Dim TempArray(0 To 10) As Integer
        TempArray(0) = Color.Blue.ToArgb
        TempArray(1) = Color.FromArgb(255, 128, 255, 128).ToArgb
        TempArray(2) = Color.FromArgb(255, 128, 128, 255).ToArgb
        TempArray(3) = Color.Silver.ToArgb
        TempArray(4) = Color.Red.ToArgb
        TempArray(5) = Color.Lime.ToArgb
        TempArray(6) = Color.Yellow.ToArgb
        TempArray(7) = Color.Yellow.ToArgb
        TempArray(8) = Color.Fuchsia.ToArgb
        TempArray(9) = Color.Aqua.ToArgb
        TempArray(10) = Color.White.ToArgb
        ' Yellow appears twice, and IndexOf returns the first position, 6.
        Dim list As New List(Of Integer)(TempArray)
        For x As Integer = 0 To bit.Width - 1
            For y As Integer = 0 To bit.Height - 1
                ColOriginal = bitOriginal.GetPixel(x, y)
                colNew = bit.GetPixel(x, y)

                ' Where a pixel changed, the higher-ranked color is kept. For example, original
                ' Red (4) against new Aqua (9) keeps Aqua, and new Black against original Red
                ' keeps Red.
                If Not ColOriginal.Equals(colNew) Then
                    bit.SetPixel(x, y, IIf(list.IndexOf(ColOriginal.ToArgb) > list.IndexOf(colNew.ToArgb), ColOriginal, colNew))

                End If
            Next
        Next

    End Sub


    Sub DO_TRENDSV1()
        Static LY1(100) As Short
        Static LY2(100) As Short
        Static IND(10) As Short

        ' GRAPHS and GRAFIT run only at the start of each cycle of ten calls, when TNUM is 0.
        If TNUM = 0 Then
            GRAPHS()
            GRAFIT()
        End If

        Dim N As Short = TNUM + 1
        ' For example, TNUM = 9 draws trend 10 and wraps TNUM to 0.
        TNUM = (TNUM + 1) Mod 10
        Dim IC As Color
        Dim ITSH As Short
        Dim XD As Short
        Dim XM As Short
        Static Y3 As Short
        Static dY As Short
        IC = ColorTranslator.FromOle(GETRGB(GETPCL(N)))
        ITSH = GETLOC(N)

        XDOT_value = GETYS(N, XD, XM, LY1(0), LY2(0))
        GETPEN(IND(0))

        Dim bit2 As Bitmap
        If MainForm.TrendsStatic.Picture1.InvokeRequired Then
            ' Copies the displayed image on the control's own thread when called from another
            ' thread, so drawing never touches the shown bitmap.
            bit2 = MainForm.TrendsStatic.Picture1.Invoke(Function(img As Image) New Bitmap(img), MainForm.TrendsStatic.Picture1.Image)
        Else
            bit2 = New Bitmap(MainForm.TrendsStatic.Picture1.Image)
        End If
        ' Erases this trend's previous trace and then the old border before the new one is drawn.
        ClearColorFromTrends(IC, Color.Black, bit2)
        Dim P As Pen = New Pen(IC)
        DrawBorder(Color.Black, bit2)
        Dim g As Graphics = Graphics.FromImage(bit2)
        ' Snapshot taken before drawing, so UpdateFromOld can compare each pixel against its state
        ' before the new trace.
        Dim bit As Bitmap = CType(bit2.Clone(), Bitmap)
        Dim bit3 As Bitmap

        Try
            If MainForm.TrendsStatic.Picture2.InvokeRequired Then
                bit3 = MainForm.TrendsStatic.Picture2.Invoke(Function(img As Image) New Bitmap(img), MainForm.TrendsStatic.Picture2.BackgroundImage)
            Else
                bit3 = New Bitmap(MainForm.TrendsStatic.Picture2.BackgroundImage)
            End If


        Catch ex As Exception

        End Try

        ' Starts at J = 2, so the pair at index 0 is not drawn here. With XD = 3, ITSH = 4 and
        ' TROFF = -5, J = 2 gives Y3 = 14 and dY = 11.
        For J As Short = 2 To ITSH
            Dim X2, X1 As Short
            X2 = ytop_value - LY1(J - 1)
            X1 = ytop_value - LY2(J - 1)

            Y3 = (XD * ((ITSH - J) + 1)) - TROFF
            dY = Y3 - XD

            g.DrawLine(P, X2, Y3, X1, dY)
        Next
        g.Dispose()
        ' Where the new trace crossed other traces, the higher-ranked color of each pixel is kept.
        UpdateFromOld(bit2, bit)
        bit.Dispose()
        ' The red border is drawn last, over the merged image.
        DrawBorder(Color.Red, bit2)


        Try
            With MainForm.TrendsStatic.Picture1
                ' The picture replaced is released once the new one is shown.
                Dim shown As Image = .Image
                If .InvokeRequired Then
                    .Invoke(Sub(b As Bitmap) .Image = b, bit2)
                Else
                    .Image = bit2
                End If
                shown.Dispose()
            End With
        Catch ex As Exception

        End Try

        Try
            With MainForm.TrendsStatic.Picture2
                Dim shown As Image = .BackgroundImage
                If .InvokeRequired Then
                    ' On the control's thread, the top strip is first recolored from the new trend
                    ' image and then set as the background.
                    .Invoke(New UpdateTop(AddressOf ColorTopBorder), bit3, bit2, P)
                    .Invoke(Sub(b As Bitmap) .BackgroundImage = b, bit3)
                Else
                    .BackgroundImage = bit3
                End If
                shown.Dispose()
            End With
        Catch ex As Exception

        End Try
        P.Dispose()


    End Sub

    ''' <summary>
    ''' Shows the window only long enough to read its picture box size. It passes height - 3, width
    ''' - 2 and a step of 3 to GRFMAX by reference, and only then calls GRINIT.
    ''' </summary>
    Sub INIT_TRENDS()

        If MainForm.TrendsStatic Is Nothing Then
            MainForm.TrendsStatic = New TRENDSv
        Else
            If MainForm.TrendsStatic.IsDisposed Then MainForm.TrendsStatic = New TRENDSv
        End If
        VB6.ShowForm(MainForm.TrendsStatic)
        MainForm.TrendsStatic.WindowState = FormWindowState.Normal

        max_x_value = MainForm.TrendsStatic.Picture1.Height - 3
        ytop_value = MainForm.TrendsStatic.Picture1.Width - 2


        XDOT_value = 3
        MainForm.TrendsStatic.Close()
        GRFMAX(max_x_value, ytop_value, XDOT_value)
        GRINIT()

    End Sub

    Sub LABL_TRENDS(ByRef I1 As Short, ByRef I2 As Short)

        ' Does nothing until the trend selection panel is loaded.
        If Not TREND_SELECT_LOADED Then Exit Sub
        Dim IC As Integer
        Dim N As Short
        Dim J As Integer

        Dim nlist As New List(Of SGSpin)
        Dim PPN_ As New VB6.FixedLengthString(25)
        Dim PUN_ As New VB6.FixedLengthString(20)
        Dim NL As String = vbCrLf
        Dim S As SGSpin
        Dim Ctrl As trend_select = MainForm.CBStatic.trend_select
        ' The ten spin controls, in trend order. J Mod 10 maps each label index onto one of them.
        For Each S In New SGSpin() {Ctrl.Spin1_0, Ctrl.Spin1_1, Ctrl.Spin1_2, Ctrl.Spin1_3, Ctrl.Spin1_4, Ctrl.Spin1_5, Ctrl.Spin1_6, Ctrl.Spin1_7, Ctrl.Spin1_8, Ctrl.Spin1_9}
            nlist.Add(S)
        Next

        For J = I1 To I2

            ' Trend numbers for the native routines are one-based, while label indexes are
            ' zero-based.
            N = J + 1
            IC = GETPCL(N)
            IC = GETRGB(IC)
            MainForm.CBStatic.trend_select.Label1(J).ForeColor = ColorTranslator.FromOle(IC)
            nlist(J Mod nlist.Count).FillColor = ColorTranslator.FromOle(IC)


            ' GETPPX reuses N for its result. A result of 0 blanks the label, a positive one
            ' fetches its name and unit, and a negative one leaves the buffers as the previous
            ' pass left them.
            N = GETPPX(N)

            If N = 0 Then
                PPN_.Value = ""
                PUN_.Value = ""
            ElseIf N > 0 Then
                ' The fixed-length buffers (25 and 20 characters) serve as the name and unit
                ' buffers, and the label shows them space-padded on two lines.
                GTPNAM(N, PPN_.Value)
                GTPUNI(N, PUN_.Value)
            End If

            MainForm.CBStatic.trend_select.Label1(J).Text = PPN_.Value & NL & PUN_.Value

        Next

    End Sub
    Sub START_TRENDSv(ByRef flag As Short)

        Static LY1(100) As Short
        Static LY2(100) As Short
        Dim XD As Short
        Dim XM As Short
        Dim X As Short
        Dim Y3 As Object
        Dim IC As Integer

        ' Moves all traces 5 pixels down. DO_TRENDSV1 later uses this value too.
        TROFF = -5

        ' A nonzero flag runs GRAPHS and GRAFIT first.
        If flag Then
            GRAPHS()
            GRAFIT()
        End If

        Dim trendCopy As Bitmap
        ' Picture1 must already hold an image. The copy is edited and then replaces the displayed
        ' image in one step.
        trendCopy = New Bitmap(MainForm.TrendsStatic.Picture1.Image)
        Dim G As Graphics = Graphics.FromImage(trendCopy)
        For X = 1 To 10

            XDOT_value = GETYS(X, XD, XM, LY1(0), LY2(0))
            Dim c As Color
            IC = GETPCL(X)
            IC = GETRGB(IC)
            c = ColorTranslator.FromOle(IC)
            ' Erasing each trend's color before drawing it stops old traces from lingering.
            ClearColorFromTrends(c, Color.Black, trendCopy)
            Dim p As Pen = New Pen(ColorTranslator.FromOle(IC))
            Dim ITSH As Short

            ITSH = GETLOC(X)

            For J As Short = 1 To ITSH
                Dim X2, X1 As Short
                X2 = ytop_value - LY1(J - 1)
                X1 = ytop_value - LY2(J - 1)

                ' Every segment, from J = 1 on, is drawn at band ITSH-J+1. With XD = 3 and ITSH =
                ' 4, J = 1 gives Y3 = 17 and dY2 = 14, while J = 4 gives Y3 = 8 and dY2 = 5.
                Y3 = (XD * ((ITSH - J) + 1)) - TROFF

                Dim dY2 As Object = Y3 - XD
                G.DrawLine(p, New Point(X2, Y3), New Point(X1, dY2))

            Next
            p.Dispose()

        Next
        G.Dispose()
        MainForm.TrendsStatic.Picture1.Image = trendCopy

    End Sub

End Module
