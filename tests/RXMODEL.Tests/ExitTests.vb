Option Strict Off
Option Explicit On

Imports System.Windows.Forms

' Closing the main window asks first. Yes ends the program, so this runs last.
<TestFixture, Order(1000)>
Public Class ExitTests

    <Test>
    Public Sub NoKeepsTheSimulationRunningAndYesClosesEveryWindow()
        Dim main As RXMODEL.MainForm = Plant.Main()
        Plant.Answer("No")
        main.Close()
        Plant.Pump(100)
        StringAssert.Contains("Do you really want to Terminate", Plant.Messages(0))
        Assert.IsTrue(main.Visible)

        Plant.Answer("Yes")
        main.Close()
        ' The application ends its message loop here, so nothing more is pumped.
        Assert.IsTrue(main.IsDisposed)
        Assert.AreEqual(0, Application.OpenForms.OfType(Of Form).Count(Function(f) f.Visible))
    End Sub
End Class
