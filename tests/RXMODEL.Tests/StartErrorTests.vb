Option Strict Off
Option Explicit On

Imports System.Windows.Forms

' Start-up's error paths and command line: a missing or wrong-size data file ends start-up with its
' message; /S starts without the file. Ending start-up closes every window, so these run last.
<TestFixture, Order(1001)>
Public Class StartErrorTests
    ''' <summary>
    ''' Each test gets its own folder under the temp path, named with a GUID in "N" form (32 hex
    ''' digits, no hyphens), so no test finds data left by another.
    ''' </summary>
    Private folder As String

    <SetUp>
    Public Sub InAnEmptyFolder()
        Plant.Watch()
        folder = IO.Path.Combine(IO.Path.GetTempPath(), "rxstart-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        ' Start-up resolves its data relative to the current directory, so it finds no
        ' CHRNOBYL/FILES/IC_DATA file here unless a test writes one.
        Environment.CurrentDirectory = folder
    End Sub

    <TearDown>
    Public Sub Back()
        RXMODEL.GLOBALRX.ALL_OVER_NOW = 0
        ' The current directory goes back to Plant.Folder before the temp folder is deleted, so
        ' the deleted folder is never the current one.
        Environment.CurrentDirectory = Plant.Folder
        IO.Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' Shows a new main window and pumps messages so start-up runs. The caller gets the form back
    ''' to check whether start-up disposed it.
    ''' </summary>
    Private Shared Function Start() As RXMODEL.MainForm
        Dim main As New RXMODEL.MainForm
        main.Show()
        Plant.Pump(200)
        Return main
    End Function

    <Test>
    Public Sub AMissingDataFileEndsStartUpWithItsMessage()
        ' Two answers, one for each of the two messages checked below.
        Plant.Answer("OK", "OK")
        Dim main As RXMODEL.MainForm = Start()
        StringAssert.StartsWith("Load File Message", Plant.Messages(0))
        StringAssert.StartsWith("Initialization Error Message", Plant.Messages(1))
        Assert.IsTrue(main.IsDisposed)
    End Sub

    <Test>
    Public Sub AWrongSizeDataFileEndsStartUpWithItsMessage()
        Dim data As String = IO.Path.Combine(folder, "CHRNOBYL", "FILES", "IC_DATA")
        IO.Directory.CreateDirectory(data)
        ' New Byte(99) {} holds 100 zero bytes, since VB gives the upper bound. The file exists
        ' but has the wrong length, so only the initialization message follows and one answer is
        ' enough.
        IO.File.WriteAllBytes(IO.Path.Combine(data, "chernobyl04.icd"), New Byte(99) {})
        Plant.Answer("OK")
        Dim main As RXMODEL.MainForm = Start()
        Assert.AreEqual(1, Plant.Messages.Count)
        StringAssert.StartsWith("Initialization Error Message", Plant.Messages(0))
        Assert.IsTrue(main.IsDisposed)
    End Sub

    <Test>
    Public Sub SlashSStartsWithoutTheDataFile()
        ' Runs the built program under mono in its own process with /S and the empty folder as
        ' working directory. The path is quoted so a space in Plant.Folder does not split the
        ' argument.
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(Plant.Folder, "RXMODEL.exe") & """ /S") With {.WorkingDirectory = folder, .UseShellExecute = False})
        Try
            Dim titles As String = ""
            ' Polls every 500 ms, at most 60 times (about 30 seconds), and stops as soon as the
            ' title shows up.
            For i As Integer = 1 To 60
                Threading.Thread.Sleep(500)
                titles = Windows()
                If titles.Contains("(Malfunctions Off)") Then Exit For
            Next
            StringAssert.Contains("(Malfunctions Off)", titles)
            ' An error message box would show up among the window names too, so its absence is
            ' checked in the same listing.
            StringAssert.DoesNotContain("Initialization Error Message", titles)
        Finally
            ' The program is killed even when an assertion fails, so it does not outlive the test.
            program.Kill()
        End Try
    End Sub

    ' The names of the windows on the display.
    Private Shared Function Windows() As String
        Dim list As Process = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' The output is read to the end before waiting, so a full pipe cannot block xwininfo while
        ' the test waits for it to exit.
        Dim text As String = list.StandardOutput.ReadToEnd()
        list.WaitForExit()
        Return text
    End Function
End Class
