''' <summary>
''' Every drawing setting is read again on each paint, and each setter invalidates, so changes show
''' on the next repaint. Radius and needle sizes are fractions of half the shorter side; hub sizes
''' are fractions of the whole shorter side.
''' </summary>
Public Class SGMeter

    ' Class declarations
    Private borderPen As New Pen(Color.Black)


    ' Properties' storage
    Private pFaceColor As Color = Color.White
    Private pHub1Color As Color = Color.Silver
    Private pHub2Color As Color = Color.DimGray
    Private pHub1Size As Single = 0.21
    Private pHub2Size As Single = 0.1
    Private pMin As Single = 0
    Private pMax As Single = 100
    Private pStartAngle As Single = 220
    Private pStopAngle As Single = 320
    Private curValue As Single = 20
    Private pLabelTicks As Single = 20
    Private pMajorTicks As Single = 10
    Private pMinorTicks As Single = 5
    Private pLabelOuterRadius As Single = 1
    Private pLabelInnerRadius As Single = 0.8
    Private pLabelRadius As Single = 0.7
    Private pMajorOuterRadius As Single = 1
    Private pMajorInnerRadius As Single = 0.83
    Private pMinorOuterRadius As Single = 1
    Private pMinorInnerRadius As Single = 0.92
    Private pNeedleSize As Single = 0.65
    Private pNeedleColor As Color = Color.Black
    Private pTickColor As Color = Color.Black
    Private pText As String = ""
    Private blnShowSF As Boolean

    ' The overridden version of the OnPaint gauge event.
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)

        ' Display inherited OnPaint events.
        MyBase.OnPaint(e)

        ' Start with the background because it might be transparent.
        ' We don't want to see the default background, so paint
        ' it using the BackColor of the container.
        If Me.BackgroundImage Is Nothing Then
            ' Parent must be set whenever there is no BackgroundImage. The control's own BackColor
            ' is never painted; the face uses FaceColor.
            e.Graphics.Clear(Me.Parent.BackColor)
        End If

        ' Calculate the available drawing area, top left corner and size
        ' Also determine offset of the center from the top left corner.
        ' Tick positions are handled as a fraction of the full radius of the dial
        Dim L As Single = Me.Width
        Dim T As Single = 0
        Dim Xo As Single = 0
        Dim W As Single = CSng(Me.Width / 2)
        Dim H As Single = CSng(Me.Height / 2)

        ' L is the shorter side, so the dial stays round and centred. T moves the face right and
        ' Xo moves it down: for a 300 x 180 control, L = 180 and T = 150 - 90 = 60.
        If Me.Width > Me.Height Then
            L = Me.Height
            T = W - (L / 2)
        ElseIf Me.Height > Me.Width Then
            L = Me.Width
            Xo = H - (L / 2)
        End If

        ' Draw the dial face and border.
        ' The border will stick outside of the dial vertical and horizontal extremes.
        ' So to keep it inside, we calculate the rectangle proper margins, taking into account
        ' that the border will be drawn centered on the rectangle boundaries.
        ' To do this, we calculate the amount by which the border penetrates the dial background.
        Dim OrigContained As Integer = CInt(Math.Floor(borderPen.Width / 2))
        Dim Contained As Integer = OrigContained

        ' The pen straddles the rectangle edge, so the face is inset by half the pen width and
        ' shrunk by the full width. A width of 3 gives an inset of 1 and a side of L - 3.
        Dim r As New Rectangle(CInt(Contained + T), CInt(Contained + Xo), CInt(L - borderPen.Width), CInt(L - borderPen.Width))

        ' Color equality compares the named state as well as ARGB, so only Color.Transparent
        ' itself skips a part; a zero-alpha colour made with FromArgb is still drawn, invisibly.
        If pFaceColor <> Color.Transparent Then
            Dim faceBrush As New SolidBrush(pFaceColor)
            e.Graphics.FillEllipse(faceBrush, r)
            faceBrush.Dispose()
        End If

        If borderPen.Color <> Color.Transparent Then
            ' This outlines the whole control, not the round face.
            e.Graphics.DrawRectangle(borderPen, New Rectangle(New Point(0, 0), New Size(CInt(Me.Width - borderPen.Width), CInt(Me.Height - borderPen.Width))))
        End If

        ' Calculate the conversion coefficient from internal to radial angles.
        ' The resulting formula is:
        ' ArcValue = Start - Coeff * (VarValue - Min)
        Dim Coeff As Single
        ' When Coeff is positive the angle falls as the value rises, so the needle turns clockwise
        ' on screen. With the defaults, Coeff is (220 + 360 - 320) / 100 = 2.6: value 0 sits at
        ' 220 degrees, 50 at 90 (straight up) and 100 at -40, wrapped to 320. When StartAngle
        ' exceeds StopAngle, the scale runs clockwise straight from one to the other: 320 to 220
        ' gives Coeff 1, so 100 sits at 220.
        If pStartAngle > pStopAngle Then
            ' Max equal to Min divides by zero; with Single this gives infinity or NaN, not an
            ' exception.
            Coeff = (pStartAngle - pStopAngle) / (pMax - pMin)
        Else
            Coeff = (pStartAngle + 360 - pStopAngle) / (pMax - pMin)
        End If

        ' This array defines the points where the ticks are located.
        Dim p(2) As PointF

        p(0) = New PointF(0, 0)
        p(1) = New PointF(0, 0)
        p(2) = New PointF(0, 0)
        ' arrow is the same array as p; the label wedges and the needle each overwrite all three
        ' points before filling.
        Dim arrow() As PointF = p

        ' Draw the ticks. We do the following:
        '     Declare variables used in both the tick loops.
        ' Minor ticks are first. 
        '    Draw the tick
        '    Increment by the minor Delta
        ' Then major ticks:
        '    Draw the tick
        '    Increment by the major Delta
        ' Then the text ticks:
        '    Draw the tick
        '    Increment by the label Delta
        '
        ' About variable names: X1 and X2 are the two extremes of the tick to be drawn.
        If pTickColor <> Color.Transparent Then

            Dim C As Pen = New Pen(pTickColor)

            Dim T1 As Single, T2 As Single, X1 As Single, Y1 As Single, X2 As Single, Y2 As Single, Z As Single, Angle As Single

            ' A delta of zero or less, or equal inner and outer radii, turns this set off. The
            ' delta check also keeps the For loop away from Step 0, which would never end.
            If pMinorTicks > 0 And pMinorInnerRadius <> pMinorOuterRadius Then

                ' On a 180 px dial the default minor ticks run from 90 px to 82.8 px from the
                ' centre.
                T1 = pMinorOuterRadius * L / 2
                T2 = pMinorInnerRadius * L / 2

                ' Z is a Single that adds the step each pass, so a step that is not exact in
                ' binary may overshoot Max and drop the last tick. If Min exceeds Max, nothing is
                ' drawn.
                For Z = pMin To pMax Step pMinorTicks
                    Angle = pStartAngle - (Z - pMin) * Coeff
                    ' Only one turn is added and only below zero; larger angles stay as they are,
                    ' which cos and sin accept.
                    If Angle < 0 Then Angle += 360.0
                    polarToCart(T1, Angle, W, H, X1, Y1)
                    polarToCart(T2, Angle, W, H, X2, Y2)
                    e.Graphics.DrawLine(C, X1, Y1, X2, Y2)
                Next Z

            End If

            If pMajorTicks > 0 And pMajorInnerRadius <> pMajorOuterRadius Then

                T1 = pMajorOuterRadius * L / 2
                T2 = pMajorInnerRadius * L / 2

                For Z = pMin To pMax Step pMajorTicks
                    Angle = pStartAngle - (Z - pMin) * Coeff
                    If Angle < 0 Then Angle += 360.0
                    polarToCart(T1, Angle, W, H, X1, Y1)
                    polarToCart(T2, Angle, W, H, X2, Y2)
                    e.Graphics.DrawLine(C, X1, Y1, X2, Y2)
                Next Z

            End If

            C.Dispose()

            If pLabelTicks > 0 And pLabelInnerRadius <> pLabelOuterRadius Then

                Dim B As SolidBrush = New SolidBrush(pTickColor)
                T1 = pLabelOuterRadius * L / 2
                T2 = pLabelInnerRadius * L / 2

                For Z = pMin To pMax Step pLabelTicks
                    Angle = pStartAngle - (Z - pMin) * Coeff
                    If Angle < 0 Then Angle += 360.0
                    ' Each label tick is a filled wedge: two corners on the outer radius, 1.8
                    ' degrees either side of the value, and its point on the inner radius.
                    polarToCart(T1, CSng(Angle + 1.8), W, H, X1, Y1)
                    arrow(0).X = X1
                    arrow(0).Y = Y1
                    polarToCart(T2, Angle, W, H, X2, Y2)
                    arrow(1).X = X2
                    arrow(1).Y = Y2
                    polarToCart(T1, CSng(Angle - 1.8), W, H, X1, Y1)
                    arrow(2).X = X1
                    arrow(2).Y = Y1
                    e.Graphics.FillPolygon(B, arrow)
                Next Z

                B.Dispose()

            End If

        End If

        ' Draw the text for the labels.
        ' Principles
        ' For each tick
        '  - convert polar coordinates to the cartesian X,Y values
        '  - format Z to a string
        '  - measure the string
        '  - draw the string centered at X,Y
        Dim Brush As SolidBrush
        Dim Text As String, q As SizeF
        Dim X As Single, Y As Single
        If pLabelTicks > 0 And pLabelRadius > 0 And Me.ForeColor <> Color.Transparent Then

            Brush = New SolidBrush(Me.ForeColor)

            Dim TR As Single, Angle As Single, Z As Single

            TR = pLabelRadius * L / 2

            For Z = pMin To pMax Step pLabelTicks

                Angle = pStartAngle - (Z - pMin) * Coeff
                If Angle < 0 Then Angle += 360.0

                ' Labels are rounded to whole numbers, so a label delta below 1 can print the same
                ' number twice.
                Text = Format(Z, "####0")
                q = e.Graphics.MeasureString(Text, Me.Font)

                polarToCart(TR, Angle, W, H, X, Y)
                X = X - q.Width / 2
                Y = Y - q.Height / 2

                e.Graphics.DrawString(Text, Me.Font, Brush, X, Y)

            Next Z

            Brush.Dispose()

        End If

        ' Draw the units text
        If pText <> "" Then
            Dim B As SolidBrush = New SolidBrush(Me.ForeColor)
            Dim textSize As SizeF = e.Graphics.MeasureString(pText, Me.Font)
            X = W - textSize.Width / 2
            ' The caption is centred on the control's horizontal centre with its bottom at 89% of
            ' Height, not of the dial size L.
            Y = CSng(Me.Height * 0.89 - textSize.Height)
            e.Graphics.DrawString(pText, Me.Font, B, X, Y)
            B.Dispose()
        End If

        ' Draw the needle
        ' The needle is drawn as a triangle; the triangle base is where
        ' the hub will be located, and the vertex is the needle really.
        ' Calculate the arrow shape as a triangle.
        ' X1,Y1 is the vertex (outer needle extreme), X2,Y2 is one base extreme (90 deg in advance)
        ' and X3,Y3 is the other base extreme (90 deg late)
        ' Adjust the angle to be in the proper bounds (within Min and Max values)
        If pNeedleSize > 0 And pNeedleColor <> Color.Transparent And pNeedleColor <> pFaceColor Then

            ' Order matters: the needle covers ticks and labels, and the hubs drawn after it cover
            ' its base.
            Brush = New SolidBrush(pNeedleColor)
            Dim T1 As Single = pNeedleSize * L / 2
            ' The base corners lie 90 degrees either side of the needle at 5% of the dial radius,
            ' so on a 180 px dial the needle is 9 px wide at the centre and 58.5 px long by
            ' default.
            Dim T2 As Single = CSng(0.05 * L / 2)
            Dim X1 As Single, Y1 As Single, X2 As Single, Y2 As Single, X3 As Single, Y3 As Single
            Dim Z As Single = curValue
            ' Clamping affects only the drawing; Value keeps the out-of-range number while the
            ' needle rests at Min or Max.
            If Z < pMin Then Z = pMin
            If Z > pMax Then Z = pMax
            Dim Angle As Single = pStartAngle - (Z - pMin) * Coeff
            If Angle < 0 Then Angle += 360.0
            polarToCart(T1, Angle, W, H, X1, Y1)
            arrow(0).X = X1
            arrow(0).Y = Y1
            Dim a3 As Single = Angle + 90
            polarToCart(T2, a3, W, H, X2, Y2)
            arrow(1).X = X2
            arrow(1).Y = Y2
            a3 = Angle - 90
            polarToCart(T2, a3, W, H, X3, Y3)
            arrow(2).X = X3
            arrow(2).Y = Y3
            e.Graphics.FillPolygon(Brush, arrow)
            Brush.Dispose()

        End If

        ' If requested (I used a transparent color to ask for not drawing it)
        ' Draw the two circles - normally the outer will be wider.
        If pHub1Color <> Color.Transparent And pHub1Size > 0 Then
            ' r1 is the hub's diameter, centred on the control: 0.21 of a 180 px dial gives a 38
            ' px disc. Hub 2 is drawn last, so a larger Hub2Size hides hub 1.
            Dim r1 As Single = L * pHub1Size
            X = W - r1 / 2
            Y = H - r1 / 2
            Dim hubBrush As New SolidBrush(pHub1Color)
            e.Graphics.FillEllipse(hubBrush, New Rectangle(CInt(X), CInt(Y), CInt(r1), CInt(r1)))
            hubBrush.Dispose()
        End If

        If pHub2Color <> Color.Transparent And pHub2Size > 0 Then
            Dim r2 As Single = L * pHub2Size
            X = W - r2 / 2
            Y = H - r2 / 2
            Dim hubBrush As New SolidBrush(pHub2Color)
            e.Graphics.FillEllipse(hubBrush, New Rectangle(CInt(X), CInt(Y), CInt(r2), CInt(r2)))
            hubBrush.Dispose()
        End If


    End Sub

    ' Conversion from Polar to Cartesian coordinates.
    ' R is the radius, TH is the angle, CX,cy is the center of the circle.
    ' X and Y are passed by reference.
    Private Sub polarToCart(ByVal R As Single, ByVal th As Single, ByVal CX As Single, ByVal cy As Single, ByRef X As Single, ByRef Y As Single)
        Dim dblTheta As Single
        ' Screen Y grows downward, so Y subtracts the sine: 0 degrees points right and angles run
        ' counterclockwise. With R 90 and centre (90, 90), 90 degrees gives (90, 0), the top.
        dblTheta = CSng(th * 3.14159265 / 180.0)
        X = CSng(R * Math.Cos(dblTheta) + CX)
        Y = CSng(cy - R * Math.Sin(dblTheta))
    End Sub


    ' Code defining the Designer properties
    '
    Public Property BorderColor() As Color
    Get
        BorderColor = borderPen.Color
    End Get
    Set(ByVal Value As Color)
        borderPen.Color = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property BorderStyle() As Drawing2D.DashStyle
    Get
        BorderStyle = borderPen.DashStyle
    End Get
    Set(ByVal Value As Drawing2D.DashStyle)
        borderPen.DashStyle = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property BorderWidth() As Integer
    Get
        BorderWidth = CInt(borderPen.Width)
    End Get
    Set(ByVal Value As Integer)
        borderPen.Width = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property FaceColor() As Color
    Get
        FaceColor = pFaceColor
    End Get
    Set(ByVal Value As Color)
        pFaceColor = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property Hub1Color() As Color
    Get
        Hub1Color = pHub1Color
    End Get
    Set(ByVal Value As Color)
        pHub1Color = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property Hub2Color() As Color
    Get
        Hub2Color = pHub2Color
    End Get
    Set(ByVal Value As Color)
        pHub2Color = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property Hub1Size() As Single
    Get
        Hub1Size = pHub1Size
    End Get
    Set(ByVal Value As Single)
        pHub1Size = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property Hub2Size() As Single
    Get
        Hub2Size = pHub2Size
    End Get
    Set(ByVal Value As Single)
        pHub2Size = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property Max() As Single
    Get
        Max = pMax
    End Get
    Set(ByVal Value As Single)
        pMax = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property Min() As Single
    Get
        Min = pMin
    End Get
    Set(ByVal Value As Single)
        pMin = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property NeedleColor() As Color
    Get
        NeedleColor = pNeedleColor
    End Get
    Set(ByVal Value As Color)
        pNeedleColor = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property NeedleLength() As Single
    Get
        NeedleLength = pNeedleSize
    End Get
    Set(ByVal Value As Single)
        pNeedleSize = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property StartAngle() As Single
    Get
        StartAngle = pStartAngle
    End Get
    Set(ByVal Value As Single)
        pStartAngle = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property StopAngle() As Single
    Get
        StopAngle = pStopAngle
    End Get
    Set(ByVal Value As Single)
        pStopAngle = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property TickColor() As Color
    Get
        TickColor = pTickColor
    End Get
    Set(ByVal Value As Color)
        pTickColor = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property TickLabelDelta() As Single
    Get
        TickLabelDelta = pLabelTicks
    End Get
    Set(ByVal Value As Single)
        pLabelTicks = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property TickLabelInnerRadius() As Single
    Get
        TickLabelInnerRadius = pLabelInnerRadius
    End Get
    Set(ByVal Value As Single)
        pLabelInnerRadius = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property TickLabelOuterRadius() As Single
    Get
        TickLabelOuterRadius = pLabelOuterRadius
    End Get
    Set(ByVal Value As Single)
        pLabelOuterRadius = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property TickLabelTextRadius() As Single
    Get
        TickLabelTextRadius = pLabelRadius
    End Get
    Set(ByVal Value As Single)
        pLabelRadius = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property TickMajorDelta() As Single
    Get
        TickMajorDelta = pMajorTicks
    End Get
    Set(ByVal Value As Single)
        pMajorTicks = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property TickMajorInnerRadius() As Single
    Get
        TickMajorInnerRadius = pMajorInnerRadius
    End Get
    Set(ByVal Value As Single)
        pMajorInnerRadius = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property TickMajorOuterRadius() As Single
    Get
        TickMajorOuterRadius = pMajorOuterRadius
    End Get
    Set(ByVal Value As Single)
        pMajorOuterRadius = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property TickMinorDelta() As Single
    Get
        TickMinorDelta = pMinorTicks
    End Get
    Set(ByVal Value As Single)
        pMinorTicks = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property TickMinorInnerRadius() As Single
    Get
        TickMinorInnerRadius = pMinorInnerRadius
    End Get
    Set(ByVal Value As Single)
        pMinorInnerRadius = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property TickMinorOuterRadius() As Single
    Get
        TickMinorOuterRadius = pMinorOuterRadius
    End Get
    Set(ByVal Value As Single)
        pMinorOuterRadius = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property UnitLabel() As String
    Get
        UnitLabel = pText
    End Get
    Set(ByVal Value As String)
        pText = Value
        Me.Invalidate()
    End Set
    End Property

    Public Property Value() As Single
    Get
        Value = curValue
    End Get
    Set(ByVal Value As Single)
        ' Only this setter skips an unchanged value, so repeated identical readings cause no
        ' repaint. No setter checks ranges.
        If curValue <> Value Then
            curValue = Value
            Me.Invalidate()
        End If
    End Set
    End Property

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.BackColor = Color.Black
        Me.Font = New Font("Arial", 9, FontStyle.Regular)

    End Sub

End Class
