Option Strict Off
Option Explicit On

Imports System.Reflection
Imports System.Windows.Forms

' The program under test, started the way the application starts it: MainForm (the default
' instance) is shown, and its Load reads the settings and the shipped data from the working folder.
' Message boxes and file dialogs are answered by a timer that runs inside their modal loop.
Friend Module Plant
    ' The engine's table (its header lists the blocks): value i at i, target at H + i.
    Public Const H As Integer = 2048
    Public Const N As Integer = 4 * H

    Public ReadOnly Folder As String = IO.Path.GetDirectoryName(GetType(Plant).Assembly.Location)
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Errors As New List(Of Exception)
    Private answers As New Queue(Of String)

    Public Function Main() As RXMODEL.MainForm
        If RXMODEL.My.MyProject.Forms.m_MainForm Is Nothing Then
            Environment.CurrentDirectory = Folder
            Watch()
            RXMODEL.My.MyProject.Forms.MainForm.Show()
            Pump(300)
        End If
        Return RXMODEL.My.MyProject.Forms.MainForm
    End Function

    ''' <summary>Records the program's failures and answers its dialogs from now on.</summary>
    Public Sub Watch()
        If closer IsNot Nothing Then Return
        AddHandler Application.ThreadException, Sub(s, e) Errors.Add(e.Exception)
        closer = New Timer With {.Interval = 50}
        AddHandler closer.Tick, AddressOf AnswerDialogs
        closer.Start()
    End Sub

    Private closer As Timer

    Public Function Board() As RXMODEL.controlboard
        Return Main().CBStatic
    End Function

    ''' <summary>Runs the message loop (the timers, the main loop) for about ms milliseconds.</summary>
    Public Sub Pump(ByVal ms As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While Date.Now < until
        If Errors.Count > 0 Then
            Dim first As Exception = Errors(0)
            Errors.Clear()
            Throw New Exception("The program failed: " & first.ToString())
        End If
    End Sub

    ''' <summary>Runs the main loop until one more simulated second has been shown.</summary>
    Public Sub Second()
        Main()
        Pump(1300)
    End Sub

    ''' <summary>The next message boxes get these answers ("OK", "Yes", "No", "Cancel", or a file name).</summary>
    Public Sub Answer(ByVal ParamArray replies() As String)
        Messages.Clear()
        For Each r As String In replies
            answers.Enqueue(r)
        Next
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim kind As String = f.GetType().Name
            If kind = "MessageBoxForm" Then
                Messages.Add(f.Text & ": " & f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                Dim buttons As Button() = f.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                Dim reply As String = If(answers.Count > 0, answers.Dequeue(), If(buttons.Any(Function(b) b IsNot Nothing AndAlso b.Text.Replace("&", "") = "OK"), "OK", "No"))
                For Each b As Button In buttons
                    If b IsNot Nothing AndAlso b.Text.Replace("&", "") = reply Then f.BeginInvoke(New MethodInvoker(AddressOf b.PerformClick))
                Next
            ElseIf kind = "DialogForm" Then
                ' The file dialog: its name box takes the answer, then its Open or Save button.
                Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
                Dim dialog As Object = f.GetType().GetField("owner", flags).GetValue(f)
                CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = answers.Dequeue()
                f.BeginInvoke(New MethodInvoker(AddressOf CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick))
            End If
        Next
    End Sub

    ''' <summary>A mouse click as the user makes it, raised on the control itself.</summary>
    Public Sub Click(ByVal target As Control, Optional ByVal button As MouseButtons = MouseButtons.Left)
        Raise(target, New MouseEventArgs(button, 1, 2, 2, 0), "OnMouseDown", "OnMouseClick", "OnClick", "OnMouseUp")
    End Sub

    ''' <summary>Raises the control's events, in order, through their protected On... methods, then
    ''' runs the message loop once.</summary>
    Public Sub Raise(ByVal target As Control, ByVal e As EventArgs, ByVal ParamArray names() As String)
        For Each name As String In names
            GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
        Next
        Pump(50)
    End Sub

    ''' <summary>The engine's whole table, and a way to load a changed one.</summary>
    Public Function Table() As Single()
        Dim t(N - 1) As Single
        RET_IC_DATA(t(0), N)
        Return t
    End Function

    Public Sub Load(ByVal t() As Single)
        SET_IC_DATA(t(0), N)
    End Sub

    Private Declare Function RET_IC_DATA Lib "chrnob_32.dll" (ByRef a As Single, ByRef n As Integer) As Integer
    Private Declare Function SET_IC_DATA Lib "chrnob_32.dll" (ByRef a As Single, ByRef n As Integer) As Integer
End Module
