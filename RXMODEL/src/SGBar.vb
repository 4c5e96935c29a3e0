' Draws a value as a filled bar inside a Windows Forms control, either horizontally or vertically,
' growing from the Min side, the Max side, or outward from zero. OnPaint does all drawing in a
' fixed layer order: background, bar, tick marks, the optional foreground image stretched to fit,
' and finally the border. The properties only store state, clamp it into range and call
' Invalidate, so each change reaches the screen on the next paint. Min and Max clamp against each
' other, as do TickStart and TickStop, so the order they are set in matters when a range moves
' past its old bounds.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Drawing.Drawing2D

Public Class SGBar

    Public Enum BarOrientation
        Horizontal = 0
        Vertical = 1
    End Enum
    ''' <summary>
    ''' Normal fills from the Min end (left or bottom) and Reverse from the Max end (right or top).
    ''' TwoWay fills outward from the zero point, toward the right or top for positive values.
    ''' </summary>
    Public Enum BarDirection
        Normal = 0
        Reverse = 1
        TwoWay = 2
    End Enum

    Private drawOrientation As SGBar.BarOrientation = SGBar.BarOrientation.Horizontal
    Private drawDirection As SGBar.BarDirection = SGBar.BarDirection.Normal

    ''' <summary>
    ''' Holds every border setting (color, dash style, width) behind the border properties. A new
    ''' Pen has width 1, so a black 1-pixel border is drawn by default.
    ''' </summary>
    Private pen As New Pen(Color.Black)
    Private foreI As Image = Nothing

    Private curValue As Single = 20
    Private minValue As Single = 0
    Private maxValue As Single = 100

    ''' <summary>
    ''' ticStart and ticStop are fractions from 0 to 1 of the control's cross-axis size and bound
    ''' each tick line. ticDelta is the tick spacing in value units, and 0 turns ticks off.
    ''' </summary>
    Private ticStart As Single = 0
    Private ticStop As Single = 1
    Private ticDelta As Single = 0

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' AutoSize is on from the start, so a later ForeImage assignment resizes the control to
        ' the image.
        BackColor = Color.Gray
        ForeColor = Color.White
        AutoSize = True

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)

        ' With a transparent BackColor, the parent's background is repainted here. The parent's
        ' image, tiled, is sampled at this control's position, so the bar appears to sit on it.
        ' This needs a Parent.
        If (BackColor.A = 0) Then
            If (Parent.BackgroundImage Is Nothing) Then
                e.Graphics.Clear(Parent.BackColor)
            Else
                Dim texture As TextureBrush = New TextureBrush(Parent.BackgroundImage)
                texture.TranslateTransform(-Left, -Top)
                e.Graphics.FillRectangle(texture, 0, 0, Width, Height)
                texture.Dispose()
            End If
        Else
            e.Graphics.Clear(BackColor)
        End If

        ' An empty range (Max equal to Min) draws no bar, which also keeps the divisions below
        ' from dividing by zero.
        If (maxValue > minValue) Then

            Dim drawBar = True
            Dim stopBar = False

            Dim tDirection = drawDirection
            ' TwoWay needs zero strictly inside the range. For example, Min 0 and Max 100 falls
            ' back to Normal.
            If (drawDirection = SGBar.BarDirection.TwoWay And (maxValue <= 0 Or minValue >= 0)) Then tDirection = SGBar.BarDirection.Normal

            ' When drawBar is false, the value sits at the starting edge and nothing is filled.
            ' When stopBar is true, it has reached the far edge and the full-size rectangle is
            ' used. The Min and Max setters don't re-clamp Value, so in Normal and Reverse these
            ' checks also cover a stale out-of-range value.
            Select Case tDirection
                Case SGBar.BarDirection.Normal
                    If (curValue <= minValue) Then drawBar = False
                    If (curValue >= maxValue) Then stopBar = True

                Case SGBar.BarDirection.Reverse
                    If (curValue >= maxValue) Then drawBar = False
                    If (curValue <= minValue) Then stopBar = True

                Case SGBar.BarDirection.TwoWay
                    stopBar = False
                    drawBar = True

            End Select

            If (drawBar) Then

                Dim x As Single = 0
                Dim y As Single = 0
                Dim w As Single = Width
                Dim h As Single = Height

                Dim b As New SolidBrush(ForeColor)


                'When the bar is full it covers the whole control
                If Not stopBar Then
                    ' val is the value's fraction of the range. For example, Min 0, Max 100 and
                    ' value 20 give 0.2.
                    Dim val = (curValue - minValue) / (maxValue - minValue)
                    Dim offset As Single
                    If (tDirection = SGBar.BarDirection.TwoWay) Then
                        'get the zero point as a fraction of the bar. Value > 0 = Normal direction, < 0 = Reverse

                        offset = (-minValue / (maxValue - minValue))
                        ' Example with Min -50, Max 50 and Width 200: offset is 0.5, so zero lies
                        ' at x 100. Value 25 gives val 0.75, w 50 and x 100. Value -25 gives val
                        ' 0.25, w 50 and x 50, so the bar ends at zero.
                        If (curValue >= 0) Then
                            tDirection = SGBar.BarDirection.Normal
                        Else
                            tDirection = SGBar.BarDirection.Reverse
                        End If

                        Select Case drawOrientation
                            'Width, Height is the width/height of the bar, x,y is the top left corner of the bar
                            Case SGBar.BarOrientation.Horizontal
                                ' A zero value still gets a 1-pixel line at the zero point, so the
                                ' marker stays visible.
                                If (curValue = 0) Then
                                    w = 1
                                Else
                                    w = Width * Math.Abs(val - offset)
                                End If
                                If tDirection = SGBar.BarDirection.Normal Then
                                    x = Width * offset
                                Else
                                    x = Width * offset - w
                                End If

                            Case SGBar.BarOrientation.Vertical
                                If (curValue = 0) Then
                                    h = 1
                                Else
                                    h = Height * Math.Abs(val - offset)
                                End If
                                ' The offset is flipped to be measured from the top, because y
                                ' grows downward. Positive bars then end at the zero point and
                                ' extend upward.
                                offset = 1 - offset
                                If tDirection = SGBar.BarDirection.Normal Then
                                    y = Height * offset - h
                                Else
                                    y = Height * offset
                                End If

                        End Select
                    Else
                        Select Case drawOrientation
                            Case SGBar.BarOrientation.Horizontal
                                ' Example with Width 200 and val 0.2: Normal fills from x 0 with
                                ' width 40. Reverse starts at x 40 with width 160, covering the
                                ' part between the value and Max.
                                w = Width * val
                                If tDirection = SGBar.BarDirection.Reverse Then
                                    x = w
                                    w = Width - w
                                End If

                            Case SGBar.BarOrientation.Vertical
                                ' Example with Height 100 and val 0.2: the inverted val is 0.8,
                                ' giving h 80. Normal then becomes y 80 with height 20, measured
                                ' from the bottom. Reverse keeps y 0 with height 80, measured from
                                ' the top.
                                val = 1 - val
                                h = Height * val
                                If tDirection = SGBar.BarDirection.Normal Then
                                    y = h
                                    h = Height - h
                                End If

                        End Select

                    End If
                End If

                e.Graphics.FillRectangle(b, x, y, w, h)
                b.Dispose()
            End If
        End If

        If (ticDelta > 0 And ticStop > ticStart) Then
            Dim tickFrom As Integer, tickTo As Integer
            Select Case drawOrientation
                Case SGBar.BarOrientation.Horizontal
                    ' Ticks cross the bar, so their length spans the other axis. With Height 40,
                    ' TickStart 0.25 and TickStop 0.75, a horizontal bar's ticks run from y 10 to
                    ' y 30.
                    tickFrom = Height * ticStart
                    tickTo = Height * ticStop

                Case SGBar.BarOrientation.Vertical
                    tickFrom = Width * ticStart
                    tickTo = Width * ticStop

            End Select

            ' Ticks fall only at whole values: the range ends and the spacing are rounded to
            ' Integer. A spacing that rounds below 1, such as 0.4, becomes 1.
            Dim st As Integer = CInt(minValue)
            Dim ed As Integer = CInt(maxValue)
            Dim dl As Integer = CInt(ticDelta)
            If dl < 1 Then dl = 1

            Dim i As Integer
            For i = st To ed Step dl
                ' Each position is measured against the unrounded Min and Max. For example, Min 0,
                ' Max 100, spacing 25 and Width 200 place ticks at x 0, 50, 100, 150 and 200.
                Dim spread As Single = (i - minValue) / (maxValue - minValue)
                Dim sv As Integer
                Select Case drawOrientation
                    Case SGBar.BarOrientation.Horizontal

                        sv = spread * Width
                        e.Graphics.DrawLine(Pens.Black, sv, tickFrom, sv, tickTo)
                    Case SGBar.BarOrientation.Vertical
                        ' Measured from the bottom, where a vertical bar grows from Min.
                        sv = (1 - spread) * Height
                        e.Graphics.DrawLine(Pens.Black, tickFrom, sv, tickTo, sv)

                End Select
            Next i


        End If
        ' The image is drawn after the bar and ticks and stretched to the control's size, so its
        ' transparent areas let them show through. Only the border is drawn over it.
        If (foreI IsNot Nothing) Then    'foreI = Image as a the forground (ie frame) of the control
            e.Graphics.DrawImage(foreI, 0, 0, Width, Height)
        End If

        If (pen.Width > 0 And pen.Color.A > 0) Then
            ' The pen's stroke is centered on the rectangle's edges, so insetting by half the
            ' width keeps it inside. Width 3 gives a rectangle at (1,1) of size Width-3 by
            ' Height-3, whose outer edges land on pixel 0 and pixel Width-1.
            Dim p2 As Integer = Math.Floor(pen.Width / 2)
            Dim rec As Rectangle = New Rectangle(p2, p2, Width - pen.Width, Height - pen.Width)
            e.Graphics.DrawRectangle(pen, rec)
        End If

    End Sub

    Public Property BorderColor() As Drawing.Color
        Get
            Return pen.Color
        End Get
        Set(ByVal Value As Drawing.Color)
            pen.Color = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Assigning an image while AutoSize is on resizes the control to match it. Assigning Nothing
    ''' leaves the current size unchanged.
    ''' </summary>
    Public Property ForeImage() As Drawing.Image
        Get
            Return foreI
        End Get
        Set(ByVal Value As Drawing.Image)
            foreI = Value
            If (AutoSize And foreI IsNot Nothing) Then
                Width = foreI.Width
                Height = foreI.Height
            End If
            Invalidate()
        End Set
    End Property

    Public Property BorderStyle() As Drawing2D.DashStyle
        Get
            Return pen.DashStyle
        End Get
        Set(ByVal Value As Drawing2D.DashStyle)
            pen.DashStyle = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' pen.Width is a Single, so the getter rounds it to Integer. A width of 0 skips the border.
    ''' </summary>
    Public Property BorderWidth() As Integer
        Get
            Return pen.Width
        End Get
        Set(ByVal Value As Integer)
            pen.Width = Value
            Invalidate()
        End Set
    End Property


    Public Property Orientation() As SGBar.BarOrientation
        Get
            Return drawOrientation
        End Get
        Set(ByVal Value As SGBar.BarOrientation)
            drawOrientation = Value
            Invalidate()
        End Set
    End Property


    Public Property Direction() As SGBar.BarDirection
        Get
            Return drawDirection
        End Get
        Set(ByVal Value As SGBar.BarDirection)
            drawDirection = Value
            Invalidate()
        End Set
    End Property


    ''' <summary>
    ''' Max never drops below Min: with Min 0, setting Max to -5 stores 0. To move a range from
    ''' 0..100 to 200..300, set Max before Min, or Min gets clamped to 100. The current Value is not
    ''' re-clamped.
    ''' </summary>
    Public Property Max() As Single
        Get
            Return maxValue
        End Get
        Set(ByVal Value As Single)
            Dim lastMax = maxValue
            maxValue = Value
            If (maxValue < minValue) Then maxValue = minValue

            If maxValue <> lastMax Then Invalidate()
        End Set
    End Property


    Public Property Min() As Single
        Get
            Return minValue
        End Get
        Set(ByVal Value As Single)
            Dim lastMin = minValue
            minValue = Value
            If (minValue > maxValue) Then minValue = maxValue

            If minValue <> lastMin Then Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' A negative spacing is stored as 0, which turns tick drawing off.
    ''' </summary>
    Public Property TickDelta() As Single
        Get
            Return ticDelta
        End Get
        Set(ByVal Value As Single)
            Dim lastDelta As Single = ticDelta
            ticDelta = Value
            If (ticDelta < 0) Then ticDelta = 0

            If ticDelta <> lastDelta Then Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The value is clamped first to TickStop and then into 0..1. With TickStop 0.2, setting 0.5
    ''' stores 0.2, so raise TickStop first.
    ''' </summary>
    Public Property TickStart() As Single
        Get
            Return ticStart
        End Get
        Set(ByVal Value As Single)
            Dim last As Single = TickStart
            ticStart = Value
            If (ticStart > ticStop) Then ticStart = ticStop
            If (ticStart < 0) Then
                ticStart = 0
            ElseIf TickStart > 1 Then
                ticStart = 1
            End If

            If ticStart <> last Then Invalidate()
        End Set
    End Property

    Public Property TickStop() As Single
        Get
            Return ticStop
        End Get
        Set(ByVal Value As Single)
            Dim last As Single = ticStop
            ticStop = Value
            ' The value is clamped first to TickStart and then into 0..1, so lower TickStart first
            ' when moving the span downward.
            If (ticStop < ticStart) Then ticStop = ticStart
            If (ticStop < 0) Then
                ticStop = 0
            ElseIf TickStop > 1 Then
                ticStop = 1
            End If
            If ticStop <> last Then Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Values are clamped into Min..Max, and a repaint is requested only when the stored value
    ''' changes. With Max 100, setting 150 twice invalidates at most once.
    ''' </summary>
    Public Property Value() As Single
        Get
            Return curValue
        End Get
        Set(ByVal Value As Single)
            Dim lastValue As Single = curValue
            curValue = Value
            If (curValue > maxValue) Then
                curValue = maxValue
            ElseIf (curValue < minValue) Then
                curValue = minValue
            End If
            If curValue <> lastValue Then Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Turning AutoSize on resizes the control to the foreground image when one is set. Without an
    ''' image, nothing changes and no repaint is requested here.
    ''' </summary>
    Public Overrides Property AutoSize() As Boolean
        Get
            Return MyBase.AutoSize
        End Get
        Set(ByVal Value As Boolean)
            MyBase.AutoSize = Value
            If (AutoSize And foreI IsNot Nothing) Then
                Width = foreI.Width
                Height = foreI.Height
                Invalidate()
            End If
        End Set
    End Property

End Class
