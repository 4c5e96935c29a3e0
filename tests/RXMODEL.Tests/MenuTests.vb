Option Strict Off
Option Explicit On

Imports System.Windows.Forms

' The Displays, Schematics, Window and Help menus of the main window.
<TestFixture, Order(3)>
Public Class MenuTests

    <Test>
    Public Sub DisplaysMenuOpensTrendsSelectionAlarmsAndTheSummary()
        Dim main As RXMODEL.MainForm = Plant.Main()
        ' Opens the trend selection window; TREND_SELECT_LOADED turns nonzero while it is loaded.
        main.select_it.PerformClick()
        Assert.AreNotEqual(0, RXMODEL.GLOBALRX.TREND_SELECT_LOADED)
        main.CBStatic.trend_select.WindowState = FormWindowState.Minimized
        main.select_it.PerformClick() ' a minimized selection window opens anew
        Assert.IsTrue(main.CBStatic.trend_select.Visible)
        Assert.AreEqual(FormWindowState.Normal, main.CBStatic.trend_select.WindowState)
        main.alarm_it.PerformClick()
        Assert.AreEqual(FormWindowState.Normal, main.CBStatic.ALARMS.WindowState)
        main.major_it.PerformClick()
        main.trend_it.PerformClick()
        ' One simulated second lets the main loop fill the summary labels and draw the trends.
        Plant.Second()
        Assert.AreNotEqual(0, RXMODEL.GLOBALRX.major_sum_loaded)
        Assert.AreNotEqual("", main.CBStatic.major_sum.Label1(1).Text)
        Assert.AreNotEqual(0, RXMODEL.GLOBALRX.trendsv_loaded)
        Assert.IsTrue(main.CBStatic.STrends.Visible)
        Assert.AreEqual(350, RXMODEL.DISPLAY.ytop_value) ' the trend picture's width
        ' The old image is kept so the test can check it after the redraw; reading Width on a
        ' disposed GDI+ image throws ArgumentException.
        Dim shown As Drawing.Image = RXMODEL.MainForm.TrendsStatic.Picture1.Image
        RXMODEL.DISPLAY.DO_TRENDSV1()
        Assert.Throws(Of ArgumentException)(Function() shown.Width) ' the picture replaced is released
        main.CBStatic.STrends.Close()
        ' After the trends window is closed, this menu item must open it again.
        main.SoonerStyleTrendsToolStripMenuItem.PerformClick()
        Assert.IsTrue(main.CBStatic.STrends.Visible)
    End Sub

    <Test>
    Public Sub TheAlarmWindowListsEachAlarmInItsColourUntilAcknowledged()
        Dim main As RXMODEL.MainForm = Plant.Main()
        main.alarm_it.PerformClick()
        Dim t As Single() = Plant.Table()
        t(448 + 2) = 5 : t(2 * Plant.H + 448 + 2) = 0 ' the drum level, held low
        Plant.Load(t)
        Plant.Second()
        Dim alarms As RXMODEL.ALARMS = main.CBStatic.ALARMS
        ' The alarm's row is not fixed, so the 20 rows are searched for its text.
        Dim line As Integer = Enumerable.Range(0, 20).First(Function(i) alarms.Label1(i).Text.StartsWith("DRUM LEVEL LOW"))
        ' QBColor gives an OLE colour value and FromOle turns it into a Color; an unacknowledged
        ' alarm is drawn in colour 12, and after acknowledging, in colour 14.
        Assert.AreEqual(Drawing.ColorTranslator.FromOle(QBColor(12)), alarms.Label1(line).ForeColor)
        StringAssert.StartsWith("MAX LIST =  20", alarms.Label2.Text)
        StringAssert.StartsWith("ALARMS IN = ", alarms.Label3.Text)
        Assert.IsTrue(alarms.Picture1(1).Visible) ' the sounding alarm's picture
        ' Command1 on the board acknowledges; the next second redraws the list.
        main.CBStatic.Command1.PerformClick() ' acknowledge
        Plant.Second()
        Assert.AreEqual(Drawing.ColorTranslator.FromOle(QBColor(14)), alarms.Label1(line).ForeColor)
        t = Plant.Table()
        ' With the level back at 50 the alarm clears, and after a second its row is gone from the
        ' list.
        t(448 + 2) = 50
        Plant.Load(t)
        Plant.Second()
        Assert.IsFalse(Enumerable.Range(0, 20).Any(Function(i) alarms.Label1(i).Text.StartsWith("DRUM LEVEL LOW")))
        alarms.WindowState = FormWindowState.Minimized ' the state goes into its icon, made once
        Plant.Second()
        Dim icon As Drawing.Icon = alarms.Icon
        Plant.Second()
        ' AreSame shows the icon object is reused from one second to the next, not made again.
        Assert.AreSame(icon, alarms.Icon)
    End Sub

    <Test>
    Public Sub DiagnosticsShowsXenonIodineAndTheStepRatio()
        Dim main As RXMODEL.MainForm = Plant.Main()
        Assert.IsFalse(main.diag_it.Visible) ' hidden at start
        ' The item is hidden, so its click handler is called directly.
        main.diag_it_Click(Nothing, EventArgs.Empty)
        Plant.Second()
        ' Label6(4) shows table value 64 + 7 formatted "###0.0", so 12.345 reads "12.3".
        Assert.AreEqual(Format(Plant.Table()(64 + 7), "###0.0"), main.CBStatic.diagnostics.Label6(4).Text)
        Assert.AreEqual("1.00", main.CBStatic.diagnostics.Label18.Text)
        main.CBStatic.diagnostics.Close()
    End Sub

    <Test>
    Public Sub SelectTrendsPutsTheChosenVariableOnAPen()
        Dim main As RXMODEL.MainForm = Plant.Main()
        main.select_it.PerformClick()
        Dim pen As Short = 3, variable As Short = 20
        ' SETPPX in the native library puts variable 20 on pen 3; it takes both arguments ByRef,
        ' so they are passed as Short locals.
        SETPPX(pen, variable)
        RXMODEL.DISPLAY.LABL_TRENDS(0, 9)
        ' LABL_TRENDS relabels the selection window, where pen 3's label is index 2.
        StringAssert.StartsWith("CONDENSATE FLOW", main.CBStatic.trend_select.Label1(pen - 1).Text)
    End Sub

    <Test>
    Public Sub SchematicsMenuOpensEachSchematic()
        Dim main As RXMODEL.MainForm = Plant.Main()
        For Each item As ToolStripMenuItem In {main.over_v_it, main.core_it, main.turbine_f_it, main.Drum_f_it, main.DA_f_it, main.FH_f_it}
            item.PerformClick()
        Next
        ' Each schematic is filled and shown within one simulated second; the form name in the
        ' message shows which one failed.
        Plant.Second()
        Dim board As RXMODEL.controlboard = main.CBStatic
        For Each f As Form In New Form() {board.SCEMAT_0, board.reactr_0, board.turbine_0, board.feedsys_0, board.DEAER_0, board.feedHTR_0}
            Assert.IsTrue(f.Visible, f.Name)
        Next
        ' The drum schematic shows the drum level as LEVLOUT1 formats the table value.
        Assert.AreEqual(RXMODEL.UNITSMDI.LEVLOUT1(Plant.Table()(448 + 2)), board.feedsys_0.Label3(2).Text)
    End Sub

    <Test>
    Public Sub WindowMenuArrangesAndRecentresTheBoardAndClosesThePopups()
        Dim main As RXMODEL.MainForm = Plant.Main()
        main.major_it.PerformClick()
        For Each item As ToolStripMenuItem In {main.cascade_it, main.tile_h_it, main.tile_v_it, main.arrange_it}
            item.PerformClick()
            Assert.AreEqual(0, main.CBStatic.Top)
            ' After each arrangement the board sits at the top and is centred within one pixel: a
            ' 1000-wide main window and an 800-wide board give Left 100.
            Assert.AreEqual((main.Width - main.CBStatic.Width) \ 2, main.CBStatic.Left, 1)
        Next
        main.CloseAllPopupsToolStripMenuItem.PerformClick()
        Plant.Pump(100)
        ' Closing the popups unloads the summary, while the main window, the board and model_timer
        ' stay shown.
        Assert.AreEqual(0, RXMODEL.GLOBALRX.major_sum_loaded)
        Assert.IsTrue(main.Visible And main.CBStatic.Visible And main.model_timer.Visible)
    End Sub

    <Test>
    Public Sub HelpAboutShowsTheProgramsTitle()
        Dim main As RXMODEL.MainForm = Plant.Main()
        main._help_it_0.PerformClick()
        Assert.IsTrue(main.CBStatic.about.Visible)
        ' The test assembly's title without ".Tests" is the program's title.
        Assert.AreEqual(My.Application.Info.Title.Replace(".Tests", ""), main.CBStatic.about.Label1.Text)
    End Sub

    Private Declare Sub SETPPX Lib "chrnob_32.dll" (ByRef n As Short, ByRef p As Short)
End Class
