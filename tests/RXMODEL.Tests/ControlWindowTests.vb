Option Strict Off
Option Explicit On

Imports System.Windows.Forms

' The controls of the condenser (cndsr_v) and deaerator level (deaer_L_CTRL) windows change
' the plant, and the windows show the change.
<TestFixture, Order(4)>
Public Class ControlWindowTests
    ''' <summary>
    ''' Start offsets of value blocks in the array that Plant.Table() returns; an entry is read as
    ''' block plus index, so CND + 21 is entry 757.
    ''' </summary>
    Private Const DAR As Integer = 640, DARM As Integer = 688, CND As Integer = 736, IXCL As Integer = 800

    <Test>
    Public Sub CondenserButtonsSwitchTheCirculatingWater()
        Dim board As RXMODEL.controlboard = Plant.Board()
        board.cndsr_v = New RXMODEL.cndsr_v
        board.cndsr_v.Show()
        ' The flow at CND + 23 is kept so the test can require it to fall once the circulating
        ' water is switched off and one model second has run.
        Dim flow As Single = Plant.Table()(CND + 23)
        board.cndsr_v.Command4(1).PerformClick() ' OFF
        Plant.Second()
        Assert.AreEqual(0, Plant.Table()(CND + 21))
        Assert.Less(Plant.Table()(CND + 23), flow)
        ' QBColor(12) is light red, the colour the lamp Label4(19) must take once the water is
        ' off.
        Assert.AreEqual(Drawing.ColorTranslator.FromOle(QBColor(12)), board.cndsr_v.Label4(19).ForeColor)
        board.cndsr_v.Command4(0).PerformClick() ' ON
        board.cndsr_v.Command5(1).PerformClick() ' OPEN
        ' Both entries must reach 1 straight after ON and OPEN, with no model second in between.
        Assert.AreEqual({1.0F, 1.0F}, {Plant.Table()(CND + 21), Plant.Table()(CND + 22)})
        board.cndsr_v.Close()
    End Sub

    <Test>
    Public Sub DeaeratorSwitchesPolishersAndSpinsChangeThePlant()
        Dim board As RXMODEL.controlboard = Plant.Board()
        board.deaer_L_CTRL = New RXMODEL.deaer_L_CTRL
        board.deaer_L_CTRL.Show()
        Dim w As RXMODEL.deaer_L_CTRL = board.deaer_L_CTRL
        w.Command1(0).PerformClick() ' level control to manual
        w.Command2(4).PerformClick() ' start condensate pump 13
        Plant.Click(w.Image2(5))     ' polisher 2: regenerate
        Dim setpoint As Single
        ' The native GETDAR fills setpoint; the two spin-ups that follow are expected to put t(DAR
        ' + 1) 0.5 above it and to raise t(Plant.H + DAR + 8) by 0.005.
        GETDAR(setpoint, 1)
        Dim pressureSet As Single = Plant.Table()(Plant.H + DAR + 8)
        ' OnSpinUp is non-public on SGSpin, so reflection fires exactly one up-step per call, as a
        ' single arrow click would.
        Dim spinUp As Reflection.MethodInfo = GetType(RXMODEL.SGSpin).GetMethod("OnSpinUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        spinUp.Invoke(w.Spin3, {EventArgs.Empty})
        spinUp.Invoke(w.Spin2, {EventArgs.Empty})
        Plant.Second()

        Dim t As Single() = Plant.Table()
        Assert.AreEqual({0.0F, 1.0F, -15.0F}, {t(DARM + 1), t(CND + 14), t(IXCL + 14)})
        Assert.AreEqual(setpoint + 0.5F, t(DAR + 1), 0.001)
        Assert.AreEqual(pressureSet + 0.005F, t(Plant.H + DAR + 8), 0.0001)
        Assert.AreEqual({"MAN", "REGEN", RXMODEL.UNITSMDI.LEVLOUT1(setpoint + 0.5F)}, {w.Label2(0).Text, w.Label1(5).Text, w.Label1(2).Text})
        Assert.AreEqual(Drawing.ColorTranslator.FromOle(QBColor(12)), w.Label4(5).ForeColor)
        Dim threads As New List(Of Integer)
        ' Each repeated SpinUp records its thread; the asserts need at least one entry, and only
        ' the test's own thread, on which the window was created.
        AddHandler w.Spin1.SpinUp, Sub() threads.Add(Threading.Thread.CurrentThread.ManagedThreadId)
        w.Spin1.RepeatsInMilliseconds = 20 ' a held arrow repeats, each spin on the window's thread
        Dim arrow As Control = w.Spin1.Controls.Cast(Of Control).Single(Function(c) c.Name = "ArrowUp")
        Plant.Raise(arrow, New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0), "OnMouseDown")
        ' The arrow is held while Plant.Pump(200) runs, which leaves time for several 20 ms
        ' repeats before the release.
        Plant.Pump(200)
        Plant.Raise(arrow, New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0), "OnMouseUp")
        Assert.IsNotEmpty(threads)
        Assert.AreEqual({Threading.Thread.CurrentThread.ManagedThreadId}, threads.Distinct().ToArray())
        w.Command1(1).PerformClick()
        w.Close()
    End Sub

    ''' <summary>
    ''' Both arguments go by reference, so GETDAR writes its result back into the caller's variable.
    ''' </summary>
    Private Declare Function GETDAR Lib "chrnob_32.dll" (ByRef x As Single, ByRef i As Short) As Short
End Class
