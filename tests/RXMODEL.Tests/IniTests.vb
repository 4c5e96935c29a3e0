Option Strict Off
Option Explicit On

' PROCINI: the settings file CHRNOBYL.INI (found under chrnobyl\ini from the working folder) and
' the data file check, on the program's Windows-style paths.
<TestFixture, Order(9)>
Public Class IniTests
    ''' <summary>
    ''' The temporary working folder for one test; each test writes its CHRNOBYL.INI under it, and
    ''' the teardown deletes the folder with everything in it.
    ''' </summary>
    Private folder As String

    <SetUp>
    Public Sub InATemporaryFolder()
        ' The program is started before the working folder moves, because Plant.Main sets the
        ' working folder to the program's folder only on its first start; a later call leaves it
        ' alone.
        Plant.Main()
        ' The "N" format writes the Guid as 32 hex digits without dashes, so every test gets a
        ' new, unique folder.
        folder = IO.Path.Combine(IO.Path.GetTempPath(), "rxini-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "chrnobyl", "ini"))
        ' PROCINI looks its files up relative to the working folder, so from here on it reads the
        ' temporary tree.
        Environment.CurrentDirectory = folder
    End Sub

    <TearDown>
    Public Sub BackToTheProgramsFolder()
        ' Returns to the program's folder, where later fixtures expect the shipped data, before
        ' the temporary tree is deleted.
        Environment.CurrentDirectory = Plant.Folder
        IO.Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' Replaces the whole settings file with the text, whose lines the tests end with vbLf.
    ''' </summary>
    Private Sub Settings(ByVal text As String)
        IO.File.WriteAllText(IO.Path.Combine(folder, "chrnobyl", "ini", "CHRNOBYL.INI"), text)
    End Sub

    <Test>
    Public Sub DisplayUnitsChooseTheUnitSystem()
        ' Only the exact value AMERICAN gives 1; a combined or unknown value gives 0, the same as
        ' METRIC, whereas a missing file gives 1.
        Dim cases As New Dictionary(Of String, Short) From {{"METRIC", 0}, {"AMERICAN", 1}, {"METRIC AMERICAN", 0}, {"IMPERIAL", 0}}
        For Each c In cases
            Settings("[SETTINGS]" & vbLf & "DISPLAY UNITS=" & c.Key & vbLf)
            ' The file is read again on each pass, so each case sees only its own settings.
            RXMODEL.PROCINI.GetDriveStrings()
            Assert.AreEqual(c.Value, RXMODEL.PROCINI.UNITS_INI, c.Key)
        Next
    End Sub

    <Test>
    Public Sub WithoutTheFileOrItsKeysTheDefaultsHold()
        ' Only the empty chrnobyl\ini folder exists here, so the defaults are checked: no file
        ' name, units 1 and AVI volume 200.
        RXMODEL.PROCINI.GetDriveStrings()
        Assert.AreEqual("", RXMODEL.PROCINI.file_name_ini)
        Assert.AreEqual({1S, 200S}, {RXMODEL.PROCINI.UNITS_INI, RXMODEL.GLOBALRX.AVI_VOL})
        Settings("[SETTINGS]" & vbLf & "AVI VOLUME=150" & vbLf)
        RXMODEL.PROCINI.GetDriveStrings()
        Assert.AreEqual(150, RXMODEL.GLOBALRX.AVI_VOL)
    End Sub

    <Test>
    Public Sub TheSettingsFileIsFoundUnderChrnobylIni()
        Settings("")
        ' The result is the relative backslash path, with the file name spelled as the caller
        ' gives it even while the file on disk is upper-case.
        Assert.AreEqual("chrnobyl\ini\CHRNOBYL.ini", RXMODEL.PROCINI.get_ini_filename("CHRNOBYL.ini"))
        Dim ini As String = IO.Path.Combine(folder, "chrnobyl", "ini")
        IO.File.Move(IO.Path.Combine(ini, "CHRNOBYL.INI"), IO.Path.Combine(ini, "CHRNOBYL.ini")) ' as the caller names it
        Assert.AreEqual("chrnobyl\ini\CHRNOBYL.ini", RXMODEL.PROCINI.get_ini_filename("CHRNOBYL.ini"))
    End Sub

    <Test>
    Public Sub TheClipFolderIsReadWithoutItsDrive()
        ' A leading drive such as "D:" is dropped and a value without one is kept, so
        ' "D:\CLIPS\RX" becomes "Chernobyl\Chernobyl CD\CLIPS\RX".
        For Each c In New Dictionary(Of String, String) From {{"D:\CLIPS\RX", "CLIPS\RX"}, {"CLIPS", "CLIPS"}}
            Settings("[DIRECTORIES]" & vbLf & "AVI FILES=" & c.Key & vbLf)
            RXMODEL.PROCINI.GetDriveStrings()
            Assert.AreEqual("Chernobyl\Chernobyl CD\" & c.Value, RXMODEL.GLOBALRX.AVI_PATH, c.Key)
        Next
    End Sub

    <Test>
    Public Sub ConfirmFileFindsAnExistingFileOnAWindowsPathAndReportsAMissingOne()
        ' CONFIRM_FILE is checked against the shipped data files, so this test works from the
        ' program's own folder.
        Environment.CurrentDirectory = Plant.Folder
        Assert.AreEqual(1, RXMODEL.PROCINI.CONFIRM_FILE("CHRNOBYL\FILES\IC_DATA\chernobyl04.icd", 2))
        ' The missing file brings up a message box; the queued OK closes it, and CONFIRM_FILE then
        ' returns 0.
        Plant.Answer("OK")
        Assert.AreEqual(0, RXMODEL.PROCINI.CONFIRM_FILE("CHRNOBYL\FILES\IC_DATA\nothing.icd", 2))
        StringAssert.Contains("This file does not exist", Plant.Messages(0))
    End Sub
End Class
