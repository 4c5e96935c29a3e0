' Implements a two-arrow spin control: pressing an arrow raises SpinUp or SpinDown, either once
' per click or, when a repeat interval is set, repeatedly from a timer until the mouse is
' released. MouseDown starts the shared timer and swaps in the active arrow image. MouseUp
' disposes the timer and restores the inactive image, and the Click handler that follows then
' decides whether a single event is still due. Load and Resize lay the two arrows out as stacked
' halves and blacken the background, while FillColor and RecolorMe repaint the pixels of the arrow
' and background bitmaps.
Imports System.Threading
Partial Public Class SGSpin
    Public Event SpinUp As EventHandler
    Public Event SpinDown As EventHandler
    ''' <summary>
    ''' Zero turns auto-repeat off. A positive value is the timer period in milliseconds and also
    ''' makes the timer, not Click, the source of the spin events.
    ''' </summary>
    Private vRepeatMilliseconds As Integer = 0
    ''' <summary>
    ''' Callbacks run on thread-pool threads; they hand SpinUp and SpinDown to the UI thread, where
    ''' the handlers run.
    ''' </summary>
    Private vTimer As System.Threading.Timer = Nothing
    ''' <summary>
    ''' These images are swapped in on press (active) and on release (inactive). FillColor replaces
    ''' them with recolored copies.
    ''' </summary>
    Dim imgTA As Image = My.Resources.sbTopActive
    Dim imgTI As Image = My.Resources.sbTopInactive
    Dim imgBA As Image = My.Resources.sbBottomActive
    Dim imgBI As Image = My.Resources.sbBottomInactive
    Protected Overridable Sub OnSpinUp(ByVal e As EventArgs)
        RaiseEvent SpinUp(Me, e)
    End Sub
    Protected Overridable Sub OnSpinDown(ByVal e As EventArgs)
        RaiseEvent SpinDown(Me, e)
    End Sub
    Private Sub ArrowUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ArrowUp.Click
        ' Once a press has created a timer, its first tick fires after 1 ms, so the click raises
        ' nothing more itself. With repeat at 0 the click is the only source of SpinUp.
        If vRepeatMilliseconds > 0 And vTimer IsNot Nothing Then
            vTimer.Dispose()
        Else
            OnSpinUp(New EventArgs)
        End If
    End Sub
    Private Sub ArrowDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ArrowDown.Click
        If vRepeatMilliseconds > 0 And vTimer IsNot Nothing Then
            vTimer.Dispose()
        Else
            OnSpinDown(New EventArgs)
        End If
    End Sub
    Private Sub ArrowUp_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ArrowUp.MouseDown
        ' A due time of 1 ms makes the first SpinUp follow the press almost at once, then one
        ' every vRepeatMilliseconds until MouseUp disposes this timer.
        If vRepeatMilliseconds > 0 Then vTimer = New System.Threading.Timer(AddressOf TriggerUp, Nothing, 1, vRepeatMilliseconds)
        ArrowUp.Image = imgTA
    End Sub
    Private Sub ArrowUp_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ArrowUp.MouseUp
        If vRepeatMilliseconds > 0 Then vTimer.Dispose()
        ArrowUp.Image = imgTI
    End Sub
    Private Sub ArrowDown_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ArrowDown.MouseDown
        If vRepeatMilliseconds > 0 Then vTimer = New System.Threading.Timer(AddressOf TriggerDown, Nothing, 1, vRepeatMilliseconds)
        ArrowDown.Image = imgBA
    End Sub
    Private Sub ArrowDown_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ArrowDown.MouseUp
        If vRepeatMilliseconds > 0 Then vTimer.Dispose()
        ArrowDown.Image = imgBI
    End Sub
    Private Sub TriggerUp(ByVal stateInfo As Object)
        BeginInvoke(New Action(Of EventArgs)(AddressOf OnSpinUp), New EventArgs)

    End Sub
    Private Sub TriggerDown(ByVal stateInfo As Object)
        BeginInvoke(New Action(Of EventArgs)(AddressOf OnSpinDown), New EventArgs)
    End Sub


    Private Sub Me_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Each arrow is half the height plus a 1/33 share. For a height of 100, each is 50 + 3 =
        ' 53 pixels tall, ArrowUp covers rows 0 to 52 and ArrowDown starts at row 54.
        ArrowUp.Size = New Drawing.Size(Me.Width, (Me.Height \ 33) + (Me.Height \ 2))
        ArrowUp.Location = New Drawing.Point(0, 0)
        ArrowDown.Size = New Drawing.Size(Me.Width, (Me.Height \ 33) + (Me.Height \ 2))
        ArrowDown.Location = New Drawing.Point(0, 1 + (Me.Height \ 33) + (Me.Height \ 2))
        ' Clearing to black discards any background color set through FillColor or RecolorMe
        ' whenever the control resizes.
        Dim g As Graphics = Graphics.FromImage(Me.BackgroundImage)
        g.Clear(Color.Black)
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Repeats the Resize layout so the arrows fit before any resize happens.
    ''' </summary>
    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ArrowUp.Size = New Drawing.Size(Me.Width, (Me.Height \ 33) + (Me.Height \ 2))
        ArrowUp.Location = New Drawing.Point(0, 0)
        ArrowDown.Size = New Drawing.Size(Me.Width, (Me.Height \ 33) + (Me.Height \ 2))
        ArrowDown.Location = New Drawing.Point(0, 1 + (Me.Height \ 33) + (Me.Height \ 2))
        Dim g As Graphics = Graphics.FromImage(Me.BackgroundImage)
        g.Clear(Color.Black)
        g.Dispose()

    End Sub

    Public Property RepeatsInMilliseconds() As Single
        Get
            Return vRepeatMilliseconds
        End Get
        Set(ByVal Value As Single)
            ' CInt rounds to the nearest integer with ties to even, so 2.5 becomes 2 and 0.4
            ' becomes 0, which turns auto-repeat off.
            vRepeatMilliseconds = CInt(Value)
        End Set
    End Property
    Public WriteOnly Property FillColor() As Color
        Set(ByVal Value As Color)
            ' Each image is copied before recoloring. Pixels that are exactly opaque black stay,
            ' and every other pixel becomes Value.
            ArrowUp.Image = RecolorFill(Value, Color.Black, New Bitmap(ArrowUp.Image))
            ArrowDown.Image = RecolorFill(Value, Color.Black, New Bitmap(ArrowDown.Image))
            Me.BackgroundImage = RecolorFill(Value, Color.Black, New Bitmap(Me.BackgroundImage))
            ' Active images get the inverted RGB with Value's alpha and keep only exact white. For
            ' example, Value (255, 200, 50, 0) gives (255, 55, 205, 255).
            imgBA = RecolorFill((Color.FromArgb(Value.A, 255 - Value.R, 255 - Value.G, 255 - Value.B)), Color.White, New Bitmap(imgBA))
            imgBI = RecolorFill(Value, Color.Black, New Bitmap(imgBI))
            imgTA = RecolorFill((Color.FromArgb(Value.A, 255 - Value.R, 255 - Value.G, 255 - Value.B)), Color.White, New Bitmap(imgTA))
            imgTI = RecolorFill(Value, Color.Black, New Bitmap(imgTI))
        End Set
    End Property
    ''' <summary>
    ''' Unlike FillColor, this recolors only the background and the arrow images shown now and
    ''' leaves the four stored images alone, so the next press or release brings their colors back.
    ''' </summary>
    Public Sub RecolorMe(ByVal col As Color)
        Dim g As Graphics = Graphics.FromImage(Me.BackgroundImage)
        g.Clear(col)
        g.Dispose()
        Dim imgUp As New Bitmap(Me.ArrowUp.Image)
        For i As Integer = 0 To imgUp.Width - 1
            For j As Integer = 0 To imgUp.Height - 1
                If Not imgUp.GetPixel(i, j).ToArgb = Color.Black.ToArgb Then imgUp.SetPixel(i, j, col)
            Next
        Next
        ArrowUp.Image = imgUp
        Dim imgDown As New Bitmap(Me.ArrowDown.Image)
        For i As Integer = 0 To imgDown.Width - 1
            For j As Integer = 0 To imgDown.Height - 1
                If imgDown.GetPixel(i, j).ToArgb <> Color.Black.ToArgb Then imgDown.SetPixel(i, j, col)
            Next
        Next
        ArrowDown.Image = imgDown
    End Sub
    ''' <summary>
    ''' Compares ToArgb values, so alpha counts: a transparent black pixel differs from opaque black
    ''' and is filled. It changes bit in place and returns that same bitmap.
    ''' </summary>
    Private Function RecolorFill(ByVal fillColor As Color, ByVal ignoreColor As Color, ByVal bit As Bitmap) As Bitmap
        For i As Integer = 0 To bit.Width - 1
            For j As Integer = 0 To bit.Height - 1
                If bit.GetPixel(i, j).ToArgb <> ignoreColor.ToArgb Then bit.SetPixel(i, j, fillColor)
            Next
        Next
        Return bit
    End Function
End Class
