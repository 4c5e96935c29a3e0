Option Strict Off
Option Explicit On

Imports System.Windows.Forms

' Start-up and the main loop.
<TestFixture, Order(0)>
Public Class StartTests

    <Test>
    Public Sub StartShowsTheMainWindowBoardTimerAlarmsAndTrendsWithTheShippedData()
        Dim main As RXMODEL.MainForm = Plant.Main()
        Assert.IsTrue(main.IsMdiContainer And main.Visible)
        Assert.IsTrue(main.CBStatic.Visible And main.model_timer.Visible)
        Assert.AreEqual(FormWindowState.Minimized, main.CBStatic.ALARMS.WindowState)
        Assert.AreNotEqual(0, RXMODEL.GLOBALRX.trendsv_loaded)
        Assert.AreEqual(Plant.N, RXMODEL.GLOBALRX.ic_Dword_count)
        Dim data As Single() = Plant.Table()
        ' The table holds 4-byte Singles, so the shipped file's length equals the table length
        ' times 4.
        Assert.AreEqual(New IO.FileInfo(IO.Path.Combine(Plant.Folder, "CHRNOBYL/FILES/IC_DATA/chernobyl04.icd")).Length, data.Length * 4)
    End Sub

    <Test>
    Public Sub EachSimulatedSecondMovesTheBoardsValues()
        Dim board As RXMODEL.controlboard = Plant.Board()
        Dim t As Single() = Plant.Table()
        t(64 + 1) = 0.5F ' the power setpoint: power falls toward it
        Plant.Load(t)
        ' One simulated second first takes up the changed setpoint. The baseline is then read, so
        ' the assertion compares one second with the next.
        Plant.Second()
        Dim before As String = board.lblThermalPower.Text
        Plant.Second()
        Assert.AreNotEqual(before, board.lblThermalPower.Text)
    End Sub

    <Test>
    Public Sub NothingMovesWhileTheTimerIsPaused()
        Plant.Main()
        ' -1 pauses the timer. The Finally block sets it back to 0 so that later tests run with a
        ' moving model.
        RXMODEL.GLOBALRX.pause_model_timer = -1
        Try
            Dim before As Single = Plant.Table()(0)
            Plant.Pump(500)
            Assert.AreEqual(before, Plant.Table()(0))
        Finally
            RXMODEL.GLOBALRX.pause_model_timer = 0
        End Try
    End Sub
End Class
