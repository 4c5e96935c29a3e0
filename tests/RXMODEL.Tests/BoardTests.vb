Option Strict Off
Option Explicit On

Imports System.Windows.Forms

' The control board, and the control windows it opens.
<TestFixture, Order(1)>
Public Class BoardTests

    ' Panel number -> the window it opens, by its *_loaded flag.
    Private Shared ReadOnly Panels As New Dictionary(Of Integer, String) From {
        {0, "react_rod_loaded"}, {1, "rx_control_loaded"}, {2, "maincp1_loaded"}, {3, "maincp2_loaded"},
        {4, "ecc_control_loaded"}, {6, "drain_ctrl_loaded"}, {7, "sd_cooling_loaded"}, {8, "turb_sc_loaded"},
        {9, "deaer_pc_loaded"}, {10, "CNDSR_v_loaded"}, {11, "bypass_0_loaded"}, {12, "turb_aux_loaded"},
        {13, "HOTW_LEVEL_CTRL_LOADED"}, {14, "cndsr_0_loaded"}, {15, "COND_MAKEUP_LOADED"}, {16, "feed_pmp_loaded"},
        {17, "HEPA_FLTR_LOADED"}, {21, "deaer_lc_loaded"}}

    ''' <summary>
    ''' Reads the named Shared field of GLOBALRX by reflection, hence the Nothing target; any
    ''' nonzero value, such as the -1 a window's Load stores, counts as open.
    ''' </summary>
    Private Shared Function Loaded(ByVal flag As String) As Boolean
        Return CShort(GetType(RXMODEL.GLOBALRX).GetField(flag).GetValue(Nothing)) <> 0
    End Function

    ''' <summary>
    ''' Late-bound property get of the board member named _click1_ plus the number, so a panel is
    ''' reached from its index alone: 18 becomes _click1_18.
    ''' </summary>
    Private Shared Function Panel(ByVal n As Integer) As Control
        Return CallByName(Plant.Board(), "_click1_" & n, CallType.Get)
    End Function

    <Test>
    Public Sub AClickOnAPanelOpensItsWindowAndASecondClickClosesIt()
        ' Opens every window in the table and checks each flag; the second pass below closes them
        ' all, so each panel click must toggle its window.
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
        ' lblThermalPower is not a panel, yet its clicks must toggle rx_control_loaded, the flag
        ' that panel 1 sets in the table above.
        Plant.Click(board.lblThermalPower)
        Assert.AreNotEqual(0, RXMODEL.GLOBALRX.rx_control_loaded)
        Plant.Click(board.lblThermalPower)
        Assert.AreEqual(0, RXMODEL.GLOBALRX.rx_control_loaded)
    End Sub

    <Test>
    Public Sub TheAlarmAndSchematicPanelsOpenTheirWindows()
        Dim board As RXMODEL.controlboard = Plant.Board()
        ' Panels 19 and 20 have no flag in the table, so their windows are checked through the
        ' board's ALARMS and SCEMAT_0 forms instead.
        Plant.Click(Panel(19))
        Assert.AreEqual(FormWindowState.Normal, board.ALARMS.WindowState)
        Plant.Click(Panel(20))
        Plant.Second()
        Assert.IsTrue(board.SCEMAT_0.Visible)
        ' After one model second the schematic's Label1(8) must hold a value rather than the "---"
        ' text.
        Assert.AreNotEqual("---", board.SCEMAT_0.Label1(8).Text)
        board.SCEMAT_0.Close()
    End Sub

    <Test>
    Public Sub DraggingTheHelpIconOntoAPanelShowsItsHelpAndHeading()
        Dim board As RXMODEL.controlboard = Plant.Board()
        ' The data is the help icon's image, with key state 0, point (300,300), and both the
        ' allowed and the current effects set to All.
        Dim drag As New DragEventArgs(New DataObject(board.Image1.Image), 0, 300, 300, DragDropEffects.All, DragDropEffects.All)
        ' The drag over the icon arms the next drop; as the repeated drop below shows, a drop on a
        ' panel uses that up.
        Plant.Raise(board.Image1, drag, "OnDragOver")
        Plant.Raise(Panel(0), drag, "OnDragDrop")
        Dim help As RXMODEL.show_help = Application.OpenForms.OfType(Of RXMODEL.show_help).Single()
        ' The popup's label shows the panel's Tag, while the board's bottom_Info shows the panel's
        ' heading.
        Assert.AreEqual(Panel(0).Tag, help.Label1.Text)
        Assert.AreEqual("Reactor Rods", board.bottom_Info.Text)
        help.Close()
        Plant.Raise(Panel(0), drag, "OnDragDrop") ' no drag from the icon: no help
        Assert.AreEqual(0, Application.OpenForms.OfType(Of RXMODEL.show_help).Count())
        ' Panel 18's Tag is swapped for a short text and put back right after the drop, so the
        ' board keeps its own help text.
        Dim tag As Object = Panel(18).Tag
        Panel(18).Tag = "Trends: short" ' a text narrower than the popup's 500 pixels gets two lines
        Plant.Raise(board.Image1, drag, "OnDragOver")
        Plant.Raise(Panel(18), drag, "OnDragDrop")
        Panel(18).Tag = tag
        help = Application.OpenForms.OfType(Of RXMODEL.show_help).Single()
        Assert.AreEqual(2 * help.Label1.Font.Height, help.ClientSize.Height)
        help.Close()
    End Sub

    <Test>
    Public Sub ARightClickSendsTheBoardBackAndALeftPressBringsItToTheTop()
        Dim board As RXMODEL.controlboard = Plant.Board()
        board.BringToFront()
        ' A right click on panel 9 must leave deaer_pc_loaded at 0 rather than open the window,
        ' and must send the board to the back.
        Plant.Click(Panel(9), MouseButtons.Right)
        Assert.AreEqual(0, RXMODEL.GLOBALRX.deaer_pc_loaded)
        ' The MDI client lists child forms in z-order with index 0 in front, so the last index,
        ' Count - 1, is the back.
        Dim windows As Control.ControlCollection = Plant.Main().Controls.OfType(Of MdiClient)().Single().Controls
        Assert.AreEqual(windows.Count - 1, windows.GetChildIndex(board))
        Plant.Click(Panel(9)) ' the window it opens lies above the board
        Assert.IsFalse(OnTopOfItsSiblings(board))
        ' A left press on the board's picture must raise the board above the window that panel 9
        ' just opened.
        Plant.Raise(board.Picture1, New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0), "OnMouseDown")
        Assert.IsTrue(OnTopOfItsSiblings(board))
        Plant.Click(Panel(9))
    End Sub

    ' Under Mono a form's handle is its client window; the window above it is the form's own, and
    ' the last of its parent's children is the topmost.
    Private Shared Function OnTopOfItsSiblings(ByVal f As Form) As Boolean
        ' The first query gives the frame above the form's handle, the second gives its parent,
        ' and the third gives that parent's children; root is passed twice there only to fill an
        ' unused slot.
        Dim d As IntPtr = XOpenDisplay(IntPtr.Zero), root, frame, parent, kids As IntPtr, n As Integer
        XQueryTree(d, f.Handle, root, frame, kids, n)
        XQueryTree(d, frame, root, parent, kids, n)
        XQueryTree(d, parent, root, root, kids, n)
        ' kids points to n native window IDs; the last of them, at byte offset (n - 1) *
        ' IntPtr.Size, is compared with the frame.
        OnTopOfItsSiblings = Runtime.InteropServices.Marshal.ReadIntPtr(kids, (n - 1) * IntPtr.Size) = frame
        XCloseDisplay(d)
    End Function

    ''' <summary>
    ''' XOpenDisplay with a null name opens the display named by the DISPLAY environment variable,
    ''' so this check needs an X server.
    ''' </summary>
    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XQueryTree Lib "libX11.so.6" (ByVal d As IntPtr, ByVal w As IntPtr, ByRef root As IntPtr, ByRef parent As IntPtr, ByRef kids As IntPtr, ByRef n As Integer) As Integer
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (ByVal d As IntPtr) As Integer

    <Test>
    Public Sub TheAcknowledgeButtonSilencesTheAlarms()
        Dim board As RXMODEL.controlboard = Plant.Board()
        ' The volume is made nonzero first, so the assert shows that the acknowledge button,
        ' Command1, resets ALARM_VOL to 0.
        RXMODEL.GLOBALRX.ALARM_VOL = 2
        board.Command1.PerformClick()
        Assert.AreEqual(0, RXMODEL.GLOBALRX.ALARM_VOL)
    End Sub
End Class
