Option Strict Off
Option Explicit On

Imports System.Reflection

' Save and restore of the plant state. The File menu stays hidden (the purchase check,
' blnPaidVersion False, stays in force), so the tests call its handlers.
<TestFixture, Order(5)>
Public Class SaveRestoreTests
    ''' <summary>
    ''' A table index used as a marker: a distinct value is written before and after each save,
    ''' showing which state the table holds.
    ''' </summary>
    Private Const SPT As Integer = 65

    Private folder As String

    <SetUp>
    Public Sub Pause()
        Plant.Main()
        ' The File menu stays hidden while blnPaidVersion is False, which is why the tests call
        ' its handlers by name.
        Assert.IsFalse(Plant.Main().blnPaidVersion)
        Assert.IsFalse(Plant.Main().file_menu.Visible)
        ' The model timer is paused (-1) so that the table does not change between saving and
        ' comparing; the teardown sets it back to 0.
        RXMODEL.GLOBALRX.pause_model_timer = -1
        folder = IO.Path.Combine(IO.Path.GetTempPath(), "rxmodel-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
    End Sub

    <TearDown>
    Public Sub Unpause()
        RXMODEL.GLOBALRX.pause_model_timer = 0
        IO.Directory.Delete(folder, True)
    End Sub

    Private Shared Sub Menu(ByVal handler As String)
        ' The handlers are private, so they are invoked by name with no sender; their dialogs are
        ' answered by Plant's timer inside the modal loop, and the pump afterwards runs the clicks
        ' it posted.
        GetType(RXMODEL.MainForm).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Plant.Main(), {Nothing, EventArgs.Empty})
        Plant.Pump(100)
    End Sub

    Private Shared Sub SetPoint(ByVal value As Single)
        Dim t As Single() = Plant.Table()
        t(SPT) = value
        Plant.Load(t)
    End Sub

    <Test>
    Public Sub SaveThenRestoreGivesBackTheTableAndTheTitle()
        Dim name As String = IO.Path.Combine(folder, "state")
        ' 0.625 is exactly representable as a Single, so the comparison can be exact.
        SetPoint(0.625F)
        Dim saved As Single() = Plant.Table()
        Plant.Answer(name)
        Menu("save_it_new_Click")
        ' The program adds .ICD to the name, and the file holds the whole table as 4-byte Singles:
        ' 4 × 8192 = 32768 bytes.
        Assert.AreEqual(Plant.N * 4, New IO.FileInfo(name & ".ICD").Length)

        SetPoint(0.3F)
        Plant.Answer(name & ".ICD")
        Menu("restore_it_new_Click")
        Dim restored As Single() = Plant.Table()
        restored(7) = saved(7) ' the trend window's open flag, which save and restore reset
        Assert.AreEqual(saved, restored)
        ' The window title shows the restored file's name inside angle brackets.
        StringAssert.Contains("state.ICD>", Plant.Main().Text)
    End Sub

    <Test>
    Public Sub TheFileWindowSavesAndRestoresInTheSavedFolder()
        Dim main As RXMODEL.MainForm = Plant.Main()
        Dim saved As String = IO.Path.Combine(Plant.Folder, "CHRNOBYL", "FILES", "SAVED", "run1.ICD")
        ' A file left from an earlier run would make the save ask before overwriting, so it is
        ' removed first.
        If IO.File.Exists(saved) Then IO.File.Delete(saved)
        SetPoint(0.61F)
        ' Opening the file window pauses the model (-1), and its save button sets the timer back
        ' to 0.
        main.save_it_Click(Nothing, EventArgs.Empty)
        Dim files As RXMODEL.GETFILE = main.CBStatic.GETFILE
        Assert.AreEqual(-1, RXMODEL.GLOBALRX.pause_model_timer)
        files.txtSearchSpec.Text = "run1.ICD"
        files.cmdRest_Save.PerformClick()
        Assert.AreEqual(Plant.N * 4, New IO.FileInfo(saved).Length)
        Assert.AreEqual(0, RXMODEL.GLOBALRX.pause_model_timer)

        SetPoint(0.2F)
        main.restore_it_Click(Nothing, EventArgs.Empty)
        files = main.CBStatic.GETFILE
        ' The restore window lists the file just saved in the SAVED folder.
        Assert.Contains("run1.ICD", files.filList.Items)
        files.txtSearchSpec.Text = "run1.ICD"
        files.cmdRest_Save.PerformClick()
        Plant.Pump(100)
        ' The file holds the raw table values, so 0.61F comes back exactly.
        Assert.AreEqual(0.61F, Plant.Table()(SPT))
        StringAssert.Contains("<run1.ICD>", main.Text)
        IO.File.Delete(saved)
    End Sub

    <Test>
    Public Sub SavingOverAnExistingFileAsksFirst()
        Dim name As String = IO.Path.Combine(folder, "state.ICD")
        IO.File.WriteAllBytes(name, {1, 2, 3})
        Plant.Answer(IO.Path.Combine(folder, "state"), "Cancel") ' the program adds .ICD
        Menu("save_it_new_Click")
        StringAssert.Contains("This file already exists", Plant.Messages(0))
        ' Cancel at the overwrite question leaves the old 3-byte file as it was.
        Assert.AreEqual(3, New IO.FileInfo(name).Length)
    End Sub

    <Test>
    Public Sub AFileOfTheWrongSizeRestoresNothing()
        Dim name As String = IO.Path.Combine(folder, "short.ICD")
        ' A 100-byte file is not 4 × N bytes long, so the restore loads nothing and the 0.55 set
        ' before stays in the table.
        IO.File.WriteAllBytes(name, New Byte(99) {})
        SetPoint(0.55F)
        Plant.Answer(name)
        Menu("restore_it_new_Click")
        Assert.AreEqual(0.55F, Plant.Table()(SPT))
    End Sub
End Class
