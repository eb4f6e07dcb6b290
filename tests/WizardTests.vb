''' <summary>The pages before Installing: what each sets in InstallWhat and where its buttons lead.</summary>
Public Class WizardTests
    Implements IDisposable

    ''' <summary>
    ''' OpenPage uses SingleOrDefault, which throws if two forms of one type are open. Closing every
    ''' form after each test keeps pages from one test out of the next.
    ''' </summary>
    Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Reflection flags for the protected and private instance members reached below.
    ''' </summary>
    Private Const Inside As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ''' <summary>
    ''' OnMouseEnter is protected, so it is invoked by reflection to raise MouseEnter without a real
    ''' mouse.
    ''' </summary>
    Private Shared Sub Hover(ByVal c As Control)
        GetType(Control).GetMethod("OnMouseEnter", Inside).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Sub ProgramStartsOnTheDirectXPageAndEndsWithItsLastPage()
        ' The generated application object is built, but its main form is created without running
        ' it. Shutting down after all forms close matters because DirectX closes itself when Next
        ' opens the next page.
        Dim app As New Global.Triple.My.MyApplication
        Dim base As Type = GetType(ApplicationServices.WindowsFormsApplicationBase)
        base.GetMethod("OnCreateMainForm", Inside).Invoke(app, Nothing)
        Assert.IsType(Of DirectX)(base.GetProperty("MainForm", Inside).GetValue(app))
        Assert.Equal(ApplicationServices.ShutdownMode.AfterAllFormsClose, base.GetProperty("ShutdownStyle", Inside).GetValue(app))
    End Sub

    <Fact>
    Sub NextAndPreviousWalkThePagesWithTheirResources()
        Dim dx As New DirectX
        dx.Show()
        Assert.NotNull(dx.Icon)
        Assert.NotNull(dx.picbox1.Image)
        dx.txtDirectory.Text = "C:\Games\Crysis"
        ' A folder alone is not enough: Next waits for a DirectX version too.
        Assert.False(dx.btnNext.Enabled)
        dx.DX10.PerformClick()
        Assert.Equal("C:\Games\Crysis", InstallWhat.strDirectory)
        Assert.Equal("DX10", InstallWhat.Selection(0))
        dx.btnNext.PerformClick()

        ' Closing a shown, non-modal form disposes it, so the old page counts as disposed once the
        ' new one is open.
        Dim loc As LoC = OpenPage(Of LoC)()
        Assert.True(dx.IsDisposed)
        Assert.NotNull(loc.picbox1.Image)
        loc.Medium.PerformClick()
        loc.btnNext.PerformClick()

        Dim extra As Additional = OpenPage(Of Additional)()
        Assert.True(loc.IsDisposed)
        Assert.NotNull(extra.picbox1.Image)
        extra.btnPrevious.PerformClick()

        loc = OpenPage(Of LoC)()
        Assert.True(extra.IsDisposed)
        loc.btnPrevious.PerformClick()
        Assert.True(loc.IsDisposed)
        Assert.NotNull(OpenPage(Of DirectX)())

        ' Thanks is only constructed, not shown, to check that its icon and image resources load.
        Dim last As New Thanks
        Assert.NotNull(last.Icon)
        Assert.NotNull(last.picbox1.Image)
        last.Dispose()
    End Sub

    <Fact>
    Sub DirectXNextWaitsForBothFolderAndVersion()
        Dim dx As New DirectX
        dx.Show()
        dx.DX9.PerformClick()
        Assert.False(dx.btnNext.Enabled)
        Assert.Equal("DX9", InstallWhat.Selection(0))
        dx.txtDirectory.Text = "C:\Crysis"
        Assert.True(dx.btnNext.Enabled)
        dx.txtDirectory.Text = ""
        Assert.False(dx.btnNext.Enabled)
    End Sub

    <Fact>
    Sub LoCKeepsTheLastLevelPickedAndShowsItsHardware()
        Dim loc As New LoC
        loc.Show()
        Assert.False(loc.btnNext.Enabled)
        loc.Low.PerformClick()
        ' Only the last radio button picked counts. MediumToHigh overwrites Low's value with "4".
        loc.MediumToHigh.PerformClick()
        Assert.Equal("4", InstallWhat.Selection(1))
        Assert.True(loc.btnNext.Enabled)
        Hover(loc.High)
        Assert.Contains("8800GTx-Ultra", loc.Information.Text)
        ' Hovering the form itself brings back the default hint.
        Hover(loc)
        Assert.StartsWith("Hover over a button", loc.Information.Text)
    End Sub

    <Fact>
    Sub AdditionalNeedsBothGroupsThenLeadsToInstalling()
        Dim extra As New Additional
        extra.Show()
        ' Setting Checked directly fires the same handler a click would, writing "Yes" to slot 2.
        extra.InstallToD.Checked = True
        Assert.Equal("Yes", InstallWhat.Selection(2))
        extra.Beginner.PerformClick()
        extra.Advanced.PerformClick()
        ' A user type alone leaves Next disabled until a config file is also chosen.
        Assert.False(extra.btnNext.Enabled)
        extra.installSystem.PerformClick()
        Assert.Equal("Advanced", InstallWhat.Selection(3))
        Assert.Equal("System.cfg", InstallWhat.Selection(4))
        Assert.True(extra.btnNext.Enabled)
        Hover(extra.ConfigFile)
        Assert.Contains("system.cfg", extra.lblInfo.Text)

        extra.btnNext.PerformClick()
        Dim page As Installing = OpenPage(Of Installing)()
        ' The new Installing page starts installing by itself, so its timer is stopped here.
        page.TimerInstall.Enabled = False
        Assert.True(extra.IsDisposed)
    End Sub

    <Fact>
    Sub CancelAsksAndOnlyYesCloses()
        ' Each page is checked in turn. "No" must leave the page open after exactly one "Exit?"
        ' box, and "Yes" must close it.
        For Each page As Form In New Form() {New DirectX, New LoC, New Additional}
            page.Show()
            Dim cancel As Button = page.Controls.Find("btnCancel", True).Cast(Of Button)().Single()
            Using no As New BoxAnswer("No")
                cancel.PerformClick()
                Assert.Equal({"Exit?"}, no.Captions)
            End Using
            Assert.False(page.IsDisposed)
            Using yes As New BoxAnswer("Yes")
                cancel.PerformClick()
            End Using
            Assert.True(page.IsDisposed)
        Next
    End Sub

End Class
