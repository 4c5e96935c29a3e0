Option Strict Off
Option Explicit On

' The model timer window.
<TestFixture, Order(6)>
Public Class TimerWindowTests

    <Test>
    Public Sub StepUnitsMalfunctionsAndVideoMenus()
        Dim timer As RXMODEL.model_timer = Plant.Main().model_timer
        timer._MSSEL_1.PerformClick()
        ' Arrays are compared element by element. The first step choice gives a 200 ms interval
        ' with 5 iterations and the other gives 100 ms with 10.
        Assert.AreEqual({200, 5}, {timer.Timer1.Interval, RXMODEL.GLOBALRX.maxiterates})
        timer._MSSEL_0.PerformClick()
        Assert.AreEqual({100, 10}, {timer.Timer1.Interval, RXMODEL.GLOBALRX.maxiterates})

        timer.m_ra_it.PerformClick()
        StringAssert.EndsWith("(Malfunctions On - 1)", Plant.Main().Text)
        timer.Video_on.PerformClick()
        StringAssert.EndsWith("(with Video)", Plant.Main().Text)
        timer.Video_off.PerformClick()
        ' Turning video and malfunctions off again leaves the title ending in "(Malfunctions Off)"
        ' for later tests.
        timer.m_of_it.PerformClick()
        StringAssert.EndsWith("(Malfunctions Off)", Plant.Main().Text)
    End Sub

    <Test>
    Public Sub UnitsChangeEveryShownValue()
        Dim main As RXMODEL.MainForm = Plant.Main()
        main.model_timer._uni_m_or_a_0.PerformClick()
        ' A simulated second redraws the board in the newly chosen units before the label is read.
        Plant.Second()
        ' The metric label is table value 448 minus 101.3, truncated toward zero by Fix. For
        ' example, 201.3 shows "100".
        Assert.AreEqual(Fix(Plant.Table()(448) - 101.3).ToString(), main.CBStatic.lblMainPressure.Text, "metric kPa")
        main.model_timer._uni_m_or_a_1.PerformClick()
        Plant.Second()
        ' The American label scales the same difference by 0.14493 in single precision. For
        ' example, 100 × 0.14493 = 14.493 shows "14".
        Assert.AreEqual(Fix(CSng(0.14493 * (Plant.Table()(448) - 101.3))).ToString(), main.CBStatic.lblMainPressure.Text, "American psi")
    End Sub

    <Test>
    Public Sub TheUnitsSetByTheProgramShowInTheTimerWindowsMenu()
        Dim timer As RXMODEL.model_timer = Plant.Main().model_timer
        ' SET_UNITS, not a menu click, changes the units here, and the menu check marks must
        ' follow it.
        RXMODEL.UNITSMDI.SET_UNITS(1)
        Assert.AreEqual({False, True}, {timer._uni_m_or_a_0.Checked, timer._uni_m_or_a_1.Checked})
        RXMODEL.UNITSMDI.SET_UNITS(0)
        Assert.AreEqual({True, False}, {timer._uni_m_or_a_0.Checked, timer._uni_m_or_a_1.Checked})
    End Sub

    <Test>
    Public Sub TheCustomStepTakesOneTo999Milliseconds()
        Dim timer As RXMODEL.model_timer = Plant.Main().model_timer
        timer.tbTempConfirm.Enabled = True ' hidden at start
        Plant.Answer("OK", "OK", "OK")
        ' Entries of 0, 1000 (above 999) and "abc" each raise one message. Three answers are
        ' queued for them.
        For Each entry In {"0", "1000", "abc"}
            timer.tbTempStep.Text = entry
            timer.tbTempConfirm.PerformClick()
            Plant.Pump(200)
        Next
        Assert.AreEqual(3, Plant.Messages.Count)
        StringAssert.Contains("positive value", Plant.Messages(0))
        StringAssert.Contains("smaller positive value", Plant.Messages(1))
        StringAssert.Contains("whole, positive", Plant.Messages(2))
        timer.tbTempStep.Text = "250"
        timer.tbTempConfirm.PerformClick()
        Assert.AreEqual(250, timer.Timer1.Interval)
        ' Goes back to the 100 ms step so that later tests keep the standard timing.
        timer._MSSEL_0.PerformClick()
    End Sub

    <Test>
    Public Sub ShowInstallDirectoryNamesTheProgramsFolder()
        Dim timer As RXMODEL.model_timer = Plant.Main().model_timer
        Plant.Answer("OK")
        timer.ShowInstallDirectoryToolStripMenuItem.PerformClick()
        Plant.Pump(200)
        StringAssert.Contains(System.Windows.Forms.Application.StartupPath, Plant.Messages(0))
    End Sub
End Class
