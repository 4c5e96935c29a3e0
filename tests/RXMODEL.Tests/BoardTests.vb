Option Strict Off
Option Explicit On

Imports System.Windows.Forms

' Job 4, the control board, and job 5, the control windows it opens.
<TestFixture, Order(1)>
Public Class BoardTests

    ' Panel number -> the window it opens, by its *_loaded flag.
    Private Shared ReadOnly Panels As New Dictionary(Of Integer, String) From {
        {0, "react_rod_loaded"}, {1, "rx_control_loaded"}, {2, "maincp1_loaded"}, {3, "maincp2_loaded"},
        {4, "ecc_control_loaded"}, {6, "drain_ctrl_loaded"}, {7, "sd_cooling_loaded"}, {8, "turb_sc_loaded"},
        {9, "deaer_pc_loaded"}, {10, "CNDSR_v_loaded"}, {11, "bypass_0_loaded"}, {12, "turb_aux_loaded"},
        {13, "HOTW_LEVEL_CTRL_LOADED"}, {14, "cndsr_0_loaded"}, {15, "COND_MAKEUP_LOADED"}, {16, "feed_pmp_loaded"},
        {17, "HEPA_FLTR_LOADED"}, {21, "deaer_lc_loaded"}}

    Private Shared Function Loaded(ByVal flag As String) As Boolean
        Return CShort(GetType(RXMODEL.GLOBALRX).GetField(flag).GetValue(Nothing)) <> 0
    End Function

    Private Shared Function Panel(ByVal n As Integer) As Control
        Return CallByName(Plant.Board(), "_click1_" & n, CallType.Get)
    End Function

    <Test>
    Public Sub AClickOnAPanelOpensItsWindowAndASecondClickClosesIt()
        For Each p In Panels
            Plant.Click(Panel(p.Key))
            Assert.IsTrue(Loaded(p.Value), "panel " & p.Key)
        Next
        Assert.AreEqual(Drawing.Point.Empty, Plant.Board().turbine_s_ctrl.AutoScrollPosition) ' opens at its top
        Plant.Second() ' every open window shows its values
        For Each p In Panels
            Plant.Click(Panel(p.Key))
            Assert.IsFalse(Loaded(p.Value), "panel " & p.Key)
        Next
    End Sub

    <Test>
    Public Sub AClickOnAValueLabelActsLikeItsPanel()
        Dim board As RXMODEL.controlboard = Plant.Board()
        Plant.Click(board.lblThermalPower)
        Assert.AreNotEqual(0, RXMODEL.GLOBALRX.rx_control_loaded)
        Plant.Click(board.lblThermalPower)
        Assert.AreEqual(0, RXMODEL.GLOBALRX.rx_control_loaded)
    End Sub

    <Test>
    Public Sub TheAlarmAndSchematicPanelsOpenTheirWindows()
        Dim board As RXMODEL.controlboard = Plant.Board()
        Plant.Click(Panel(19))
        Assert.AreEqual(FormWindowState.Normal, board.ALARMS.WindowState)
        Plant.Click(Panel(20))
        Plant.Second()
        Assert.IsTrue(board.SCEMAT_0.Visible)
        Assert.AreNotEqual("---", board.SCEMAT_0.Label1(8).Text)
        board.SCEMAT_0.Close()
    End Sub

    <Test>
    Public Sub DraggingTheHelpIconOntoAPanelShowsItsHelpAndHeading()
        Dim board As RXMODEL.controlboard = Plant.Board()
        Dim drag As New DragEventArgs(New DataObject(board.Image1.Image), 0, 300, 300, DragDropEffects.All, DragDropEffects.All)
        Plant.Raise(board.Image1, drag, "OnDragOver")
        Plant.Raise(Panel(0), drag, "OnDragDrop")
        Dim help As RXMODEL.show_help = Application.OpenForms.OfType(Of RXMODEL.show_help).Single()
        Assert.AreEqual(Panel(0).Tag, help.Label1.Text)
        Assert.AreEqual("Reactor Rods", board.bottom_Info.Text)
        help.Close()
        Plant.Raise(Panel(0), drag, "OnDragDrop") ' no drag from the icon: no help
        Assert.AreEqual(0, Application.OpenForms.OfType(Of RXMODEL.show_help).Count())
    End Sub

    <Test>
    Public Sub ARightClickSendsTheBoardBack()
        Dim board As RXMODEL.controlboard = Plant.Board()
        board.BringToFront()
        Plant.Click(Panel(9), MouseButtons.Right)
        Assert.AreEqual(0, RXMODEL.GLOBALRX.deaer_pc_loaded)
        Dim windows As Control.ControlCollection = Plant.Main().Controls.OfType(Of MdiClient)().Single().Controls
        Assert.AreEqual(windows.Count - 1, windows.GetChildIndex(board))
    End Sub

    <Test>
    Public Sub TheAcknowledgeButtonSilencesTheAlarms()
        Dim board As RXMODEL.controlboard = Plant.Board()
        RXMODEL.GLOBALRX.ALARM_VOL = 2
        board.Command1.PerformClick()
        Assert.AreEqual(0, RXMODEL.GLOBALRX.ALARM_VOL)
    End Sub
End Class
