Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports ICSharpCode.SharpZipLib.Zip

''' <summary>
''' The Installing page's steps on a copy of the stand-in game folder, run from the folder that
''' holds files\files.install, as the program runs from its own.
''' </summary>
Public Class InstallTests
    Implements IDisposable

    ''' <summary>
    ''' The test binaries' folder with no trailing separator, so the constructor's added "\" gives
    ''' exactly one.
    ''' </summary>
    Private ReadOnly here As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own fresh copy of the
    ''' Crysis folder, and Dispose deletes it.
    ''' </summary>
    Private ReadOnly game As String = GameCopy()

    ''' <summary>
    ''' InstallWhat and MyLocation hold shared state that outlives any one test, so each test resets
    ''' it. The program folder points at here, which holds files\files.install, and the game folder
    ''' points at this test's copy.
    ''' </summary>
    Sub New()
        Environment.CurrentDirectory = here
        MyLocation.strMyLocation = here & "\"
        InstallWhat.strDirectory = game
    End Sub

    ''' <summary>
    ''' Closes every form still open before deleting the copy and all its contents.
    ''' </summary>
    Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        Directory.Delete(game, True)
    End Sub

    ''' <summary>
    ''' The argument order differs from the slot order. Slot 0 is the DirectX version, 1 the level,
    ''' 2 time of day, 3 the user type and 4 the config file.
    ''' </summary>
    Private Sub Choose(ByVal dx As String, ByVal user As String, ByVal level As String, ByVal tod As String, ByVal cfg As String)
        InstallWhat.Selection(0) = dx
        InstallWhat.Selection(3) = user
        InstallWhat.Selection(1) = level
        InstallWhat.Selection(2) = tod
        InstallWhat.Selection(4) = cfg
    End Sub

    ''' <summary>
    ''' Reads one named entry of a zip as text, closing the reader and the archive before returning.
    ''' </summary>
    Private Shared Function Entry(ByVal zip As String, ByVal name As String) As String
        Using z As New ZipFile(zip)
            Using r As New StreamReader(z.GetInputStream(z.GetEntry(name)))
                Return r.ReadToEnd()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The expected contents come from files\files.install in the test folder, the same archive the
    ''' program reads from its own folder.
    ''' </summary>
    Private Function Payload(ByVal name As String) As String
        Return Entry(Path.Combine(here, "files", "files.install"), name)
    End Function

    <Fact>
    Sub ConfigOfTheChoiceReplacesTheGamesOwn()
        ' Both files start as "old", so a replaced file is plain to see.
        File.WriteAllText(Path.Combine(game, "autoexec.cfg"), "old")
        File.WriteAllText(Path.Combine(game, "system.cfg"), "old")
        Using page As New Installing
            ' The payload entry is named by version, user and level followed by the config name in
            ' lower case. For this choice that is "DX10" & "Advanced" & "3" & "autoexec.cfg".
            Choose("DX10", "Advanced", "3", "No", "Autoexec.cfg")
            page.InstallConfig()
            Choose("DX9", "Beginner", "5", "No", "System.cfg")
            page.InstallConfig()
            ' The bar reads 50 after these two config installs.
            Assert.Equal(50, page.ProgressBar1.Value)
        End Using
        Assert.Equal(Payload("DX10Advanced3autoexec.cfg"), File.ReadAllText(Path.Combine(game, "autoexec.cfg")))
        Assert.Equal(Payload("DX9Beginner5system.cfg"), File.ReadAllText(Path.Combine(game, "system.cfg")))
        ' Only these two .cfg files may remain, so no extra or differently named copy is left
        ' behind. Sorting gives a fixed order to compare against.
        Assert.Equal({"autoexec.cfg", "system.cfg"}, Directory.GetFiles(game, "*.cfg").Select(AddressOf Path.GetFileName).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Sub TimeOfDayBacksUpTheLevelsThenInjectsEachOne()
        ' Each level's mission file is recorded before injection, so the backup can be checked
        ' against it afterwards.
        Dim before As New Dictionary(Of String, String)
        For Each level As String In InstallWhat.strToDs
            before(level) = Entry(Path.Combine(game, "game", "levels", level, "level.pak"), "mission_mission0.xml")
        Next
        ' Any message box would be answered OK and its caption recorded, so an empty list means
        ' none was shown.
        Using page As New Installing, box As New BoxAnswer("OK")
            page.InjectToD()
            Assert.Empty(box.Captions)
            Assert.Equal(45, page.ProgressBar1.Value)
        End Using
        Dim backup As String = Path.Combine(game, "Crysis-Level-Folder-Backup.zip")
        Dim kept As String = Path.GetTempFileName()
        For Each level As String In InstallWhat.strToDs
            ' Each level.pak is itself a zip, stored in the backup as "<level>/level.pak". Entry
            ' needs a file path, so the inner pak is first copied out to a temp file.
            Using z As New ZipFile(backup), s As Stream = z.GetInputStream(z.GetEntry(level & "/level.pak")), f As FileStream = File.Create(kept)
                s.CopyTo(f)
            End Using
            Assert.Equal(before(level), Entry(kept, "mission_mission0.xml"))
            Dim pak As String = Path.Combine(game, "game", "levels", level, "level.pak")
            Assert.Equal(Payload(level & "/mission_mission0.xml"), Entry(pak, "mission_mission0.xml"))
        Next
        File.Delete(kept)
        ' The injection may not leave an extracted mission file or an "ascension" folder in the
        ' program's folder.
        Assert.False(File.Exists(Path.Combine(here, "mission_mission0.xml")))
        Assert.False(Directory.Exists(Path.Combine(here, "ascension")))
    End Sub

    <Fact>
    Sub GoodiesLandAndLeaveFilesAlreadyThere()
        ' A file already present in the game folder must keep its contents through Goodies.
        File.WriteAllText(Path.Combine(game, "README.txt"), "mine")
        Using page As New Installing
            page.Goodies()
        End Using
        For Each goodie As String In {"crysis_SP_cvars_settings.xls", "crysiscvarsvy9.gif", "CryConf.exe"}
            Assert.True(File.Exists(Path.Combine(game, "Goodies", goodie)), goodie)
        Next
        Assert.Equal("mine", File.ReadAllText(Path.Combine(game, "README.txt")))
    End Sub

    <Fact>
    Sub InstallingStartsByItselfAndFinishesOnTheThanksPage()
        Choose("DX10", "Beginner", "2", "No", "System.cfg")
        ' Showing the page starts the install by itself. WaitFor pumps messages for up to ten
        ' seconds until Next is enabled.
        Dim page As New Installing
        page.Show()
        Assert.True(WaitFor(Function() page.btnNext.Enabled))
        Assert.Equal(100, page.ProgressBar1.Value)
        Assert.Equal("Installation completed!", page.lblComplete.Text)
        Assert.Equal(Payload("DX10Beginner2system.cfg"), File.ReadAllText(Path.Combine(game, "system.cfg")))
        ' README.txt appears only when the later steps have run, as the error test below relies
        ' on.
        Assert.True(File.Exists(Path.Combine(game, "README.txt")))
        ' Time of day is "No" here, so no level backup should have been made.
        Assert.False(File.Exists(Path.Combine(game, "Crysis-Level-Folder-Backup.zip")))

        ' Next opens Thanks and disposes this page. Finish then closes Thanks.
        page.btnNext.PerformClick()
        Dim last As Thanks = OpenPage(Of Thanks)()
        Assert.True(page.IsDisposed)
        last.btnFinish.PerformClick()
        Assert.True(last.IsDisposed)
    End Sub

    <Fact>
    Sub TimeOfDayWithoutLevelsShowsTheErrorAndClosesThePage()
        ' With no game\levels folder the time-of-day step fails. The page shows "Warning", then
        ' "Error: IOException", both answered OK, and then closes itself.
        Directory.Delete(Path.Combine(game, "game"), True)
        Choose("DX9", "Advanced", "1", "Yes", "Autoexec.cfg")
        Using box As New BoxAnswer("OK")
            Dim page As New Installing
            page.Show()
            Assert.True(WaitFor(Function() page.IsDisposed))
            Assert.Equal({"Warning", "Error: IOException"}, box.Captions)
        End Using
        ' The config step ran before the failure and stays installed, while the steps after it
        ' never ran.
        Assert.Equal(Payload("DX9Advanced1autoexec.cfg"), File.ReadAllText(Path.Combine(game, "autoexec.cfg")))
        Assert.False(File.Exists(Path.Combine(game, "README.txt")), "the install went on after the error")
    End Sub

End Class
