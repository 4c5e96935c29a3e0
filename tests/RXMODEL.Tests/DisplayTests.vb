Option Strict Off
Option Explicit On

' Each family of windows: its DISP routine, called as the main loop calls it, shows in the window
' the values loaded into the engine through SET_IC_DATA, converted by UNITSMDI (American units).
<TestFixture, Order(8)>
Public Class DisplayTests
    ' Value blocks of the engine's table (its header lists them).
    Private Const SPT As Integer = 65, AUT As Integer = 77, ROD As Integer = 128, DRM As Integer = 448, BYS As Integer = 456, FED As Integer = 464
    ''' <summary>
    ''' These are further block offsets into the same table; values are stored at block plus index,
    ''' as in t(ECC + 4 * 26 + 1).
    ''' </summary>
    Private Const TRB As Integer = 512, DAR As Integer = 640, CND As Integer = 736, HEPA As Integer = 832, ECC As Integer = 848
    Private Const SDP As Integer = 1056, CIRF As Integer = 1094

    ''' <summary>
    ''' Both are set in Hold before each test.
    ''' </summary>
    Private board As RXMODEL.controlboard
    Private t As Single()

    <SetUp>
    Public Sub Hold()
        board = Plant.Board()
        ' pause_model_timer is set to -1 and SET_UNITS(1) selects the American units the expected
        ' strings are written in; Release puts both back to 0 so later fixtures start from the
        ' defaults.
        RXMODEL.GLOBALRX.pause_model_timer = -1
        RXMODEL.UNITSMDI.SET_UNITS(1)
        t = Plant.Table()
    End Sub

    <TearDown>
    Public Sub Release()
        RXMODEL.UNITSMDI.SET_UNITS(0)
        RXMODEL.GLOBALRX.pause_model_timer = 0
    End Sub

    ''' <summary>
    ''' New T is allowed by the New constraint; each test stores the shown form on the board's field
    ''' for that window before calling its DISP routine.
    ''' </summary>
    Private Function Open(Of T As {System.Windows.Forms.Form, New})() As T
        Dim f As New T
        f.Show()
        Return f
    End Function

    <Test>
    Public Sub ReactorWindows()
        ' Fractions in the table show as percentages with one decimal: 0.123 becomes "12.3%" and
        ' 0.456 becomes "45.6%".
        t(ROD + 7) = 0.123F : t(SPT) = 0.456F : t(CIRF) = 1234 : t(AUT + 1) = 1
        ' Each test edits a few entries of t and then hands the whole array to Plant.Load before
        ' opening windows.
        Plant.Load(t)
        board.REACT_ROD = Open(Of RXMODEL.REACT_ROD)()
        board.RX_CONTROL = Open(Of RXMODEL.RX_CONTROL)()
        board.maincp1 = Open(Of RXMODEL.maincp1)()
        ' CALC_SLOW_PARMS runs first, in the order the main loop uses, and then each DISP routine
        ' fills its window.
        RXMODEL.PROCMDI.CALC_SLOW_PARMS()
        RXMODEL.PROCMDI.DISP_MAINCP()
        RXMODEL.PROCMDI.DISP_REAC_rod()
        RXMODEL.PROCMDI.disp_rx_control()
        Assert.AreEqual({"12.3%", "45.6%", RXMODEL.UNITSMDI.FLOWOUT1(1234)}, {board.REACT_ROD.Label1(7).Text, board.RX_CONTROL.Label4.Text, board.maincp1.Label10.Text})
        ' 1234 through FLOWOUT1 gives 9773.3, a factor of 7.92 (1234 * 7.92 = 9773.28, rounded to
        ' one decimal).
        Assert.AreEqual("9773.3", board.maincp1.Label10.Text)
        Assert.AreEqual("ON", board.RX_CONTROL.Label13.Text) ' automatic control on
        board.REACT_ROD.Close() : board.RX_CONTROL.Close() : board.maincp1.Close()
    End Sub

    <Test>
    Public Sub TurbineWindows()
        t(TRB + 13) = 301.3F : t(TRB + 37) = 501.3F : t(BYS + 3) = 401.3F
        Plant.Load(t)
        board.turbine_0 = Open(Of RXMODEL.turbine_0)()
        board.turb_aux = Open(Of RXMODEL.turb_aux)()
        board.bypass_0 = Open(Of RXMODEL.bypass_0)()
        RXMODEL.PROCMDI.disp_turb_0()
        RXMODEL.PROCMDI.disp_turb_aux()
        RXMODEL.PROCMDI.DISP_BYPASS_0()
        Assert.AreEqual({"29.0", "58.0", "43.5"}, {board.turbine_0.Label1(0).Text, board.turb_aux.Label1(0).Text, board.bypass_0.Label2(0).Text})
        board.turbine_0.Close() : board.turb_aux.Close() : board.bypass_0.Close()
    End Sub

    <Test>
    Public Sub FeedwaterWindows()
        t(DRM + 2) = 100 : t(FED + 6) = 10 : t(FED + 1) = 20
        Plant.Load(t)
        board.feedsys_0 = Open(Of RXMODEL.feedsys_0)()
        board.feed_pmp = Open(Of RXMODEL.feed_pmp)()
        board.Drain_ctrl = Open(Of RXMODEL.Drain_ctrl)()
        board.DEAER_0 = Open(Of RXMODEL.DEAER_0)()
        RXMODEL.PROCMDI.DISP_FEEDSYS_0()
        RXMODEL.PROCMDI.DISP_FEED_PMP()
        RXMODEL.PROCMDI.DISP_DRAIN_CTRL()
        RXMODEL.PROCMDI.DISP_DEAER_0()
        ' 79.2 and 158.4 equal 10 and 20 times the same 7.92.
        Assert.AreEqual({"39.4", "39.4", "79.2", "158.4"}, {board.feedsys_0.Label3(2).Text, board.feed_pmp.Label10(0).Text, board.Drain_ctrl.Label1(0).Text, board.DEAER_0.Label1(5).Text})
        board.feedsys_0.Close() : board.feed_pmp.Close() : board.Drain_ctrl.Close() : board.DEAER_0.Close()
    End Sub

    <Test>
    Public Sub CondensateWindows()
        t(CND + 34) = 200 : t(CND + 0) = 91.3F
        Plant.Load(t)
        board.HOTW_LEVEL_CTRL = Open(Of RXMODEL.HOTW_LEVEL_CTRL)()
        board.CNDSR_0 = Open(Of RXMODEL.CNDSR_0)()
        board.deaer_L_CTRL = Open(Of RXMODEL.deaer_L_CTRL)()
        RXMODEL.PROCMDI.DISP_HOTW_LEVEL()
        RXMODEL.PROCMDI.DISP_CNDSR_0()
        RXMODEL.PROCMDI.DISP_DA_L()
        Assert.AreEqual({"78.7", "3.0", "78.7"}, {board.HOTW_LEVEL_CTRL.Label1(0).Text, board.CNDSR_0.Label10(0).Text, board.deaer_L_CTRL.Label1(9).Text})
        board.HOTW_LEVEL_CTRL.Close() : board.CNDSR_0.Close() : board.deaer_L_CTRL.Close()
    End Sub

    <Test>
    Public Sub SafetySystemWindows()
        ' ECC + 4 * 26 + 1 addresses entry 105 of the ECC block, which is table index 953.
        t(ECC + 4 * 26 + 1) = 5 : t(SDP + 6) = 30 : t(HEPA + 7) = 40
        Plant.Load(t)
        board.ECC_CONTROL = Open(Of RXMODEL.ECC_CONTROL)()
        board.SD_COOLING = Open(Of RXMODEL.SD_COOLING)()
        board.HEPA_FLTR = Open(Of RXMODEL.HEPA_FLTR)()
        RXMODEL.PROCMDI.DISP_ECC_CTLR()
        RXMODEL.PROCMDI.DISP_SD_COOLING()
        RXMODEL.PROCMDI.DISP_HEPA()
        ' All three are the loaded values times 7.92, the same factor as the reactor flow: 5, 30
        ' and 40 give 39.6, 237.6 and 316.8.
        Assert.AreEqual({"39.6", "237.6", "316.8"}, {board.ECC_CONTROL.Label1(0).Text, board.SD_COOLING.Label1(0).Text, board.HEPA_FLTR.Label4(1).Text})
        board.ECC_CONTROL.Close() : board.SD_COOLING.Close() : board.HEPA_FLTR.Close()
    End Sub

    ' The turbine speed window's gauges: a vertical bar's ticks stand at their values counted from
    ' its bottom, a transparent bar shows its window's tiled picture wherever it sits, and a dial
    ' turning from 320 to 220 degrees ends at 220.
    <Test>
    Public Sub TurbineSpeedGaugesDrawTheirScales()
        board.turbine_s_ctrl = Open(Of RXMODEL.turbine_s_ctrl)()
        Dim w As RXMODEL.turbine_s_ctrl = board.turbine_s_ctrl
        RXMODEL.PROCMDI.disp_turb_sc()
        Dim bar As RXMODEL.SGBar = w._Gauge1_2
        ' This gives a 0 to 100 scale with a tick every 30; at x = 12, row 84 must hit a black
        ' tick and row 36 the gray between ticks.
        bar.Min = 0 : bar.Max = 100 : bar.Value = 0 : bar.TickDelta = 30
        Dim ticks As Drawing.Bitmap = Drawn(bar)
        Assert.AreEqual({Drawing.Color.Black.ToArgb(), Drawing.Color.Gray.ToArgb()}, {ticks.GetPixel(12, 84).ToArgb(), ticks.GetPixel(12, 36).ToArgb()})
        Dim tile As New Drawing.Bitmap(10, 10)
        Drawing.Graphics.FromImage(tile).Clear(Drawing.Color.Green)
        ' A 10 by 10 green tile becomes the parent's background, so any pixel that the transparent
        ' bar lets through is green.
        bar.Parent.BackgroundImage = tile
        bar.BackColor = Drawing.Color.Transparent : bar.TickDelta = 0
        Assert.AreEqual(Drawing.Color.Green.ToArgb(), Drawn(bar).GetPixel(12, 60).ToArgb())
        Dim dial As RXMODEL.SGMeter = w._Gauge2_0
        dial.StartAngle = 320 : dial.StopAngle = 220 : dial.Value = dial.Max : dial.NeedleColor = Drawing.Color.Red
        ' Taking (60, 60) as the dial's centre, (45, 73) lies about 20 pixels out at roughly 221
        ' degrees, counterclockwise with y up, because atan2(13, 15) is about 41 degrees below the
        ' leftward axis, which is 220 within a pixel.
        Assert.AreEqual(Drawing.Color.Red.ToArgb(), Drawn(dial).GetPixel(60 - 15, 60 + 13).ToArgb())
        w.Close()
    End Sub

    ''' <summary>
    ''' DrawToBitmap paints the whole control into a bitmap of its own size, so single pixels can be
    ''' checked.
    ''' </summary>
    Private Shared Function Drawn(ByVal c As System.Windows.Forms.Control) As Drawing.Bitmap
        Drawn = New Drawing.Bitmap(c.Width, c.Height)
        c.DrawToBitmap(Drawn, New Drawing.Rectangle(0, 0, c.Width, c.Height))
    End Function

    ' Under Mono a Label draws no text unless it is at least its font's height plus one pixel tall:
    ' every label that a routine writes a value into, or lights as a lamp, is that tall.
    <Test>
    Public Sub WrittenLabelsAreTallEnoughToBeDrawn()
        Dim sum = Open(Of RXMODEL.major_sum)(), cv = Open(Of RXMODEL.cndsr_v)(), dl = Open(Of RXMODEL.deaer_L_CTRL)()
        Dim da = Open(Of RXMODEL.DEAER_0)(), rx = Open(Of RXMODEL.reactr_0)()
        ' The board contributes only its Picture1 labels whose names start with "lbl"; the loop
        ' adds every label of each listed control array.
        Dim labels As New List(Of System.Windows.Forms.Label)(board.Picture1.Controls.OfType(Of System.Windows.Forms.Label)().Where(Function(l) l.Name.StartsWith("lbl")))
        For Each a As IEnumerable In {sum.Label1, sum.Label2, sum.Label3, cv.Label10, dl.Label2, da.Label1, rx.Label9}
            labels.AddRange(a.Cast(Of System.Windows.Forms.Label)())
        Next
        labels.AddRange({cv.Label4(18), cv.Label4(19), cv.Label4(20), cv.Label4(21), RXMODEL.My.MyProject.Forms.model_timer.Label1})
        labels.AddRange(Enumerable.Range(1, 6).Select(Function(i) dl.Label4(i)))
        ' The assert yields the names of labels shorter than Font.Height + 1, so a failure lists
        ' every offending label at once.
        Assert.IsEmpty(labels.Where(Function(l) l.Height < l.Font.Height + 1).Select(Function(l) l.Name))
        sum.Close() : cv.Close() : dl.Close() : da.Close() : rx.Close()
    End Sub
End Class
