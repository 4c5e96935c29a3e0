Public Class SDISPLAY

    'dll's
    Private Declare Sub SETYOF Lib "chrnob_32.dll" (ByRef n As Short, ByRef V As Short)
    Private Declare Sub SETPPX Lib "chrnob_32.dll" (ByRef n As Short, ByRef P As Short)
    Private Declare Sub GTPNAM Lib "chrnob_32.dll" (ByRef n As Short, ByVal lp As String)
    Private Declare Sub GTPUNI Lib "chrnob_32.dll" (ByRef n As Short, ByVal lp As String)
    Private Declare Sub GRAPHS Lib "chrnob_32.dll" ()
    Private Declare Function GETPCL Lib "chrnob_32.dll" (ByRef GR As Short) As Short
    Private Declare Function GETRGB Lib "chrnob_32.dll" (ByRef COL As Integer) As Integer
    Private Declare Function GETPPX Lib "chrnob_32.dll" (ByRef I As Short) As Short

    Public lstLabels As List(Of Label)
    Public lstButtons As List(Of Button)
    Public lstSpinButtons As List(Of SGSpin)

    Sub New()

        Me.InitializeComponent()

        ' Set up the lists of controls for looping ...
        Me.lstLabels = New List(Of Label)(New Label() {lblTrend0, lblTrend1, lblTrend2, _
                                                       lblTrend3, lblTrend4, lblTrend5, _
                                                       lblTrend6, lblTrend7, lblTrend8, _
                                                       lblTrend9})

        Me.lstButtons = New List(Of Button)(New Button() {Me.btnSelect0, Me.btnSelect1, Me.btnSelect2, _
                                                          Me.btnSelect3, Me.btnSelect4, Me.btnSelect5, _
                                                          Me.btnSelect6, Me.btnSelect7, Me.btnSelect8, _
                                                          Me.btnSelect9})

        Me.lstSpinButtons = New List(Of SGSpin)(New SGSpin() {Me.spnSelect0, Me.spnSelect1, Me.spnSelect2, _
                                                              Me.spnSelect3, Me.spnSelect4, Me.spnSelect5, _
                                                              Me.spnSelect6, Me.spnSelect7, Me.spnSelect8, _
                                                              Me.spnSelect9})

        'add event handlers explicitly

        For Each button As Button In Me.lstButtons
            AddHandler button.Click, AddressOf Me.ButtonClick
        Next

        For Each button As SGSpin In Me.lstSpinButtons
            AddHandler button.SpinUp, AddressOf Me.SpinButtonUp
            AddHandler button.SpinDown, AddressOf Me.SpinButtonDown
        Next

        'prefilling the list with names of trend options

        Dim unitNames As New Compatibility.VB6.FixedLengthString(35)
        Dim unitno As Integer

        For unitno = 1 To 30
            Call UNITSMDI.GTPNAM(unitno, unitNames.Value)
            Me.lbTrendOptions.Items.Add(unitNames.Value)
        Next unitno

        Label_Init(0, 9)    'initial display of labels
        InitTrends(-1)      'initial drawing of the trend charts
        Me.Owner = MainForm
        Me.blnLoaded = True

    End Sub

    Public blnLoaded As Boolean = False

    Public Sub Load_and_reposition() Handles MyBase.Load
        Me.Location = New Point(MainForm.Bounds.X + 200, MainForm.Bounds.Y + 200)
    End Sub

    Private Sub ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs)

        'same event handler for all of the 10 chart buttons

        Dim buttonno As Short = Me.lstButtons.IndexOf(DirectCast(sender, Button))
        Dim iButtonNo As Short = buttonno + 1

        Call SETYOF(iButtonNo, 0)
        If Me.lbTrendOptions.SelectedIndex >= 0 Then Call SETPPX(iButtonNo, Me.lbTrendOptions.SelectedIndex + 1)

        Call DISPLAY.LABL_TRENDS(buttonno, buttonno)
        Call Label_Init(buttonno, buttonno)

    End Sub

    Private Sub SpinButtonUp(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim iButtonNo As Short = Me.lstSpinButtons.IndexOf(DirectCast(sender, SGSpin)) + 1
        Call SETYOF(iButtonNo, 1)

    End Sub

    Private Sub SpinButtonDown(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim iButtonNo As Short = Me.lstSpinButtons.IndexOf(DirectCast(sender, SGSpin)) + 1
        Call SETYOF(iButtonNo, -1)

    End Sub

    Private Sub lblTrends_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles lblTrends.Click

        ' Show the list of variables for trending

        If lbTrendOptions.Visible Then
            lbTrendOptions.Visible = False
        Else
            lbTrendOptions.Visible = True
        End If

    End Sub

    Public Sub Label_Init(ByVal intLow As Integer, ByVal intHigh As Integer)

        Dim ColorItem As Color
        Dim col As Short
        Dim i As Integer, j As Short
        Dim unitNames As New Compatibility.VB6.FixedLengthString(25, "")
        Dim unitUnits As New Compatibility.VB6.FixedLengthString(25, "")
        Dim strNewline As String
        strNewline = vbCrLf

        ' Set the text and color of all of the labels.

        For i = intLow To intHigh
            col = CShort(i + 1)
            ColorItem = System.Drawing.ColorTranslator.FromOle(GETRGB(GETPCL(col)))
            Me.lstLabels(i).ForeColor = ColorItem
            Me.lstSpinButtons(i Mod Me.lstButtons.Count).FillColor = ColorItem

            j = GETPPX(col)
            If j > 0 Then
                Call GTPNAM(j, unitNames.Value)
                Call GTPUNI(j, unitUnits.Value)
            End If
            Me.lstLabels(i).Text = unitNames.Value & strNewline & unitUnits.Value
        Next i

    End Sub

    Public Sub InitTrends(ByRef flag As Short)

        Dim ColorItem As Color

        Dim cntYvalue As Short, cntYextra As Short, counter As Short
        Dim bottom As Short, top As Short
        'bottom and top are the ycordinates of a given trend line in the graph area
        Dim xStart As Short, xEnd As Short
        Dim bmpGraph As New Bitmap(pbTrendPicture.Width, pbTrendPicture.Height)
        Dim g As System.Drawing.Graphics
        g = System.Drawing.Graphics.FromImage(bmpGraph)

        Static ytopp(0 To 100) As Short
        Static ybottom(0 To 100) As Short
        If flag Then
            Call GRAPHS()
            Call DISPLAY.GRAFIT()
        End If

        g.Clear(Me.pbTrendPicture.BackColor)

        Dim p As Pen
        p = New Pen(Color.White)

        For counter = 1 To 10   'loops for each of the ten parameters being graphed

            DISPLAY.XDOT_value = DISPLAY.GETYS(counter, cntYvalue, cntYextra, ytopp(0), ybottom(0))

            ColorItem = System.Drawing.ColorTranslator.FromOle(GETRGB(GETPCL(counter)))
            'looking up the color of the trend line

            Dim iNoOfPoints As Short = DISPLAY.GETLOC(counter)
            Dim iPointNo As Short

            For iPointNo = 1 To iNoOfPoints

                bottom = CShort(cntYvalue * (iNoOfPoints - iPointNo + 1) + 5)
                top = CShort(bottom - cntYvalue)
                xStart = CShort(DISPLAY.ytop_value - ytopp(iPointNo - 1))   ' because the graph is turned upside down for display
                xEnd = CShort(DISPLAY.ytop_value - ybottom(iPointNo - 1))

                p.Color = ColorItem

                g.DrawLine(p, New Point(xStart, bottom), New Point(xEnd, top))
            Next iPointNo
        Next counter

        pbTrendPicture.Image = bmpGraph.Clone
        ColorTop()
        g.Dispose()
        bmpGraph.Dispose()
        p.Dispose()

    End Sub

    Private Sub ColorTop()

        Dim iWidth As Integer = pbTopTrends.Width - 1
        Dim iHeight As Integer = pbTopTrends.Height - 1
        Dim bmpGraph As New Bitmap(iWidth + 1, iHeight + 1)
        Dim bmpTrends As New Bitmap(pbTrendPicture.Image)
        Dim g As System.Drawing.Graphics
        g = System.Drawing.Graphics.FromImage(bmpGraph)

        Dim p As Pen
        p = New Pen(Color.White)

        Dim i As Integer

        For i = 0 To iWidth

            Dim colAbove As Color = bmpTrends.GetPixel(Math.Max(0, i - 1), 5)
            Dim colAbove2 As Color = bmpTrends.GetPixel(Math.Max(0, i - 2), 5)
            Dim colBelow As Color = bmpTrends.GetPixel(Math.Min(bmpTrends.Width - 1, i), 5)
            Dim colBelow2 As Color = bmpTrends.GetPixel(Math.Min(bmpTrends.Width - 1, i), 6)
            Dim colAbove2Below As Color = bmpTrends.GetPixel(Math.Max(0, i - 2), 6)

            Dim colBlack As Color = Color.FromArgb(255, 0, 0, 0)

            If (colAbove <> colBlack) And (colAbove2 = colAbove) And (colBelow <> colAbove) And (colBelow2 <> colAbove) Then
                p.Color = colAbove
            ElseIf (colAbove <> colBlack) And (colBelow = colAbove) And (colAbove2 <> colAbove) And (colAbove2Below <> colAbove) Then
                p.Color = colAbove
            ElseIf (colAbove <> colBlack) And (colAbove2 <> colAbove) And (colBelow <> colAbove) Then
                p.Color = colAbove
            Else
                p.Color = Color.Gray
            End If

            If p.Color <> Color.Gray Then p.Width = 3 Else p.Width = 1

            g.DrawLine(p, i - 1, 0, i - 1, bmpGraph.Height)

            If (p.Color <> Color.Gray) Then i += 1 Else Continue For

        Next

        pbTopTrends.Image = bmpGraph

    End Sub

    Private Sub pbTrendPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles pbTrendPicture.Click

        lbTrendOptions.Visible = False

    End Sub

    Private Sub btnMinimize_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub


End Class
