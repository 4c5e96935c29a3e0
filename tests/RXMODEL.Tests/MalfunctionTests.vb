Option Strict Off
Option Explicit On

Imports System.Windows.Forms

' Job 12: the repair offer that a broken pump brings up when the operator starts it.
<TestFixture, Order(4)>
Public Class MalfunctionTests
    Private Const MAL As Integer = 1112, MALC As Integer = 1216

    <Test>
    Public Sub StartingABrokenPumpOffersItsRepairWithTheCost()
        Dim board As RXMODEL.controlboard = Plant.Board()
        Dim t As Single() = Plant.Table()
        t(MAL + 1) = 1
        t(MALC + 1) = 2345
        Plant.Load(t)
        board.deaer_L_CTRL = New RXMODEL.deaer_L_CTRL
        board.deaer_L_CTRL.Show()
        board.deaer_L_CTRL.Command2(0).PerformClick() ' start condensate pump 11: malfunction 1

        Dim report As RXMODEL.FO_Report = Application.OpenForms.OfType(Of RXMODEL.FO_Report).Single()
        Assert.AreEqual("$ 2345", report.Label1(1).Text)
        Assert.AreNotEqual(0, RXMODEL.GLOBALRX.fo_report_loaded)
        report.Close()
        board.deaer_L_CTRL.Close()
        Plant.Pump(50)
        Assert.AreEqual(0, RXMODEL.GLOBALRX.fo_report_loaded)
    End Sub

    <Test>
    Public Sub AWorkingPumpStartsWithoutAnOffer()
        Dim board As RXMODEL.controlboard = Plant.Board()
        Dim t As Single() = Plant.Table()
        t(MAL + 2) = 0
        Plant.Load(t)
        board.deaer_L_CTRL = New RXMODEL.deaer_L_CTRL
        board.deaer_L_CTRL.Show()
        board.deaer_L_CTRL.Command2(2).PerformClick() ' pump 12
        Assert.AreEqual(0, Application.OpenForms.OfType(Of RXMODEL.FO_Report).Count())
        Assert.AreEqual(1, Plant.Table()(736 + 13)) ' the pump runs
        board.deaer_L_CTRL.Close()
    End Sub
End Class
