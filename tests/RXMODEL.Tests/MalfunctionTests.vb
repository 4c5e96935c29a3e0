Option Strict Off
Option Explicit On

Imports System.Windows.Forms

' The repair offer that a broken pump brings up when the operator starts it, and its two
' choices.
<TestFixture, Order(4)>
Public Class MalfunctionTests
    ''' <summary>
    ''' Offsets into the engine table: as these tests use them, pump 11 has its malfunction flag at
    ''' MAL + 1, its repair cost at MALC + 1 and its running state at CND + 12, and pump 12 has MAL
    ''' + 2 and CND + 13.
    ''' </summary>
    Private Const BUDGET As Integer = 6, CND As Integer = 736, MAL As Integer = 1112, MALC As Integer = 1216
    ''' <summary>
    ''' Kept in a field so the teardown can close the pump window that the test opened.
    ''' </summary>
    Private board As RXMODEL.controlboard

    ''' <summary>Starts condensate pump 11, broken (malfunction 1, repair cost 2345), with this budget.</summary>
    Private Function Offer(ByVal money As Single) As RXMODEL.FO_Report
        board = Plant.Board()
        Dim t As Single() = Plant.Table()
        ' The whole table is copied out, changed and written back in full with Load, so every
        ' other value keeps its current state.
        t(MAL + 1) = 1
        t(MALC + 1) = 2345
        t(BUDGET) = money
        Plant.Load(t)
        ' A new window each time, so Command2 and its handlers belong to a window that this test
        ' owns.
        board.deaer_L_CTRL = New RXMODEL.deaer_L_CTRL
        board.deaer_L_CTRL.Show()
        ' Command2(0) is pump 11's start button; with its flag set, the repair offer opens instead
        ' of the pump starting.
        board.deaer_L_CTRL.Command2(0).PerformClick()
        ' Single fails the test unless exactly one offer is open.
        Return Application.OpenForms.OfType(Of RXMODEL.FO_Report).Single()
    End Function

    <TearDown>
    Public Sub CloseWindows()
        ' Only the pump window is closed here; each test closes the offer through the choice it
        ' makes.
        If board IsNot Nothing AndAlso board.deaer_L_CTRL IsNot Nothing Then board.deaer_L_CTRL.Close()
    End Sub

    <Test>
    Public Sub StartingABrokenPumpOffersItsRepairWithTheCost()
        Dim report As RXMODEL.FO_Report = Offer(1000000)
        ' Label1(1) shows the cost after "$ ", so 2345 reads "$ 2345".
        Assert.AreEqual("$ 2345", report.Label1(1).Text)
        Assert.AreNotEqual(0, RXMODEL.GLOBALRX.fo_report_loaded)
        report.Close()
        Plant.Pump(50)
        ' The flag returns to 0 only once the message loop has run the close.
        Assert.AreEqual(0, RXMODEL.GLOBALRX.fo_report_loaded)
    End Sub

    <Test>
    Public Sub RepairItNowRepairsThePumpAndChargesItsCost()
        Plant.Click(Offer(1000000).Label2)
        Assert.AreEqual(0, Application.OpenForms.OfType(Of RXMODEL.FO_Report).Count())
        ' The flag is cleared and the budget drops by the cost: 1000000 − 2345 = 997655.
        Assert.AreEqual({0, 1000000 - 2345}, {Plant.Table()(MAL + 1), Plant.Table()(BUDGET)})
        ' Pressing start again now runs the pump, because its flag is cleared.
        board.deaer_L_CTRL.Command2(0).PerformClick()
        Assert.AreEqual(1, Plant.Table()(CND + 12)) ' the pump runs
    End Sub

    <Test>
    Public Sub AShortBudgetRefusesTheRepairWithTheMemo()
        ' 500 is less than the 2345 cost, so a memo refuses the repair; the queued OK closes it.
        Plant.Answer("OK")
        Plant.Click(Offer(500).Label2)
        StringAssert.StartsWith("Budget Office Memo: Comrade, have you checked the budget lately ?", Plant.Messages(0))
        Assert.AreEqual(0, Application.OpenForms.OfType(Of RXMODEL.FO_Report).Count())
        ' After the refusal nothing changes: the flag stays 1 and the budget stays 500.
        Assert.AreEqual({1, 500}, {Plant.Table()(MAL + 1), Plant.Table()(BUDGET)})
    End Sub

    <Test>
    Public Sub IgnoreItForNowLeavesThePumpBroken()
        ' Label3 turns the offer down: the offer closes, the pump stays broken and no money is
        ' spent.
        Plant.Click(Offer(1000000).Label3)
        Assert.AreEqual(0, Application.OpenForms.OfType(Of RXMODEL.FO_Report).Count())
        Assert.AreEqual({1, 1000000}, {Plant.Table()(MAL + 1), Plant.Table()(BUDGET)})
    End Sub

    <Test>
    Public Sub AWorkingPumpStartsWithoutAnOffer()
        board = Plant.Board()
        Dim t As Single() = Plant.Table()
        ' Pump 12's flag is cleared here, so the test does not depend on the shipped data.
        t(MAL + 2) = 0
        Plant.Load(t)
        board.deaer_L_CTRL = New RXMODEL.deaer_L_CTRL
        board.deaer_L_CTRL.Show()
        board.deaer_L_CTRL.Command2(2).PerformClick() ' pump 12
        Assert.AreEqual(0, Application.OpenForms.OfType(Of RXMODEL.FO_Report).Count())
        Assert.AreEqual(1, Plant.Table()(CND + 13)) ' the pump runs
    End Sub
End Class
