' Runs a one-shot installer for a game folder once the form's timer first fires, driven by the
' shared InstallWhat values: strDirectory is the game root and Selection picks the config variant
' and whether the time-of-day files go in. Install first replaces autoexec.cfg or system.cfg with
' a variant from files\files.install, then optionally injects mission files into each level.pak
' after zipping a backup of the levels folder, then extracts the extras. The progress bar goes 10,
' 20, 50, 95 and then 100, and the Next button is enabled only at the end.
Imports System
Imports System.Windows.Forms
Imports System.Drawing
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports ICSharpCode.SharpZipLib.Core
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.GZip
Imports ICSharpCode.SharpZipLib.Tar
Imports System.Runtime.InteropServices

Public Class Installing

#Region "Controls"
    'Buttons
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Close()
        Else
            Exit Sub
        End If
    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    Private Sub Installing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MyLocation.GetAppPath()

    End Sub

    Private intTimer As Integer
    ''' <summary>
    ''' The first tick turns the timer off before calling Install, so Install runs once even though
    ''' only a count of 1 is handled here.
    ''' </summary>
    Private Sub TimerInstall_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerInstall.Tick
        intTimer = intTimer + 1
        Select Case intTimer
            Case 1
                TimerInstall.Enabled = False
                lblComplete.Text = "Installing the configuration file..."
                lblComplete.Visible = True
                Install()
        End Select
    End Sub
#End Region

#Region "Install"
    Public Sub Install()


        ' Only the exact string "Yes" counts as choosing the ToD; any other value skips both the
        ' warning and the injection.
        If InstallWhat.Selection(2) = "Yes" Then
            MessageBox.Show("If you want to use the regular ToD," & ControlChars.NewLine & "simply run the uninstaller and uninstall the ToD.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        ProgressBar1.Value = 10
        lblComplete.Text = "Installing the configuration file..."
        InstallConfig() 'puts it at 50

        If InstallWhat.Selection(2) = "Yes" Then
            lblComplete.Text = "Injecting the Time of Day files..."
            InjectToD()
            ' InjectToD closes the page when it fails, so the install stops there.
            If IsDisposed Then Exit Sub
        Else
            ' Stands in for InjectToD's nine steps of 5, so both branches reach 95 before Goodies.
            ' For example, 50 plus 45 gives 95.
            ProgressBar1.Value += 45
        End If

        lblComplete.Text = "Installing some Goodies..."
        Goodies()

        ProgressBar1.Value = 100
        lblComplete.Text = "Installation completed!"
        lblComplete.Visible = True
        btnNext.Enabled = True
    End Sub

    Public Sub InstallConfig()
        ' Any value other than "Autoexec.cfg" falls through to the system.cfg branch.
        If InstallWhat.Selection(4) = "Autoexec.cfg" Then
            DeleteAutoexec()
            Dim fzAutoexec As New FastZip
            ' The archive holds variants whose names are Selection(0), Selection(3) and
            ' Selection(1) joined, then the config name. For example, "A", "B" and "C" pick
            ' "ABCautoexec.cfg". That entry must land directly in strDirectory for the rename
            ' below to find it.
            fzAutoexec.ExtractZip("files\files.install", InstallWhat.strDirectory, FastZip.Overwrite.Never, Nothing, InstallWhat.Selection(0) & InstallWhat.Selection(3) & InstallWhat.Selection(1) & "autoexec.cfg", "", False)
            ' The rename fails if autoexec.cfg still exists, which is why DeleteAutoexec runs
            ' first. With Overwrite.Never, a prefixed file left from an earlier run is not
            ' replaced and is the one renamed.
            My.Computer.FileSystem.RenameFile(InstallWhat.strDirectory & "\" & InstallWhat.Selection(0) & InstallWhat.Selection(3) & InstallWhat.Selection(1) & "autoexec.cfg", "autoexec.cfg")
            ProgressBar1.Value = 50
        Else
            DeleteSystem()
            Dim fzSystem As New FastZip
            fzSystem.ExtractZip("files\files.install", InstallWhat.strDirectory, FastZip.Overwrite.Never, Nothing, InstallWhat.Selection(0) & InstallWhat.Selection(3) & InstallWhat.Selection(1) & "system.cfg", "", False)
            My.Computer.FileSystem.RenameFile(InstallWhat.strDirectory & "\" & InstallWhat.Selection(0) & InstallWhat.Selection(3) & InstallWhat.Selection(1) & "system.cfg", "system.cfg")
            ProgressBar1.Value = 50
        End If
    End Sub

    Public Sub DeleteAutoexec()
        ProgressBar1.Value = 20
        Dim fiAutoexec As New FileInfo(InstallWhat.strDirectory & "\autoexec.cfg")
        ' FileInfo.Delete does nothing when the file is missing, so a first install goes on
        ' normally.
        fiAutoexec.Delete()
    End Sub
    Public Sub DeleteSystem()
        ProgressBar1.Value = 20
        Dim fiSystem As New FileInfo(InstallWhat.strDirectory & "\system.cfg")
        fiSystem.Delete()
    End Sub

    Public Sub InjectToD()
        Try
            ' The levels folder is zipped before any level.pak is changed, so the backup holds the
            ' unmodified paks.
            InstallWhat.Backup()
            Dim x As Integer = 0
            Do
                'Injecting TOD

                Dim fi As FileInfo
                Dim fzToD As New FastZip
                ' The directory filter picks the copy stored under this level's folder. It is
                ' extracted with that folder, which is why the next line looks inside
                ' strMyLocation plus the level name.
                fzToD.ExtractZip("files\files.install", MyLocation.strMyLocation, FastZip.Overwrite.Never, Nothing, "mission_mission0.xml", InstallWhat.strToDs(x), False)
                fi = New FileInfo(MyLocation.strMyLocation & "\" & InstallWhat.strToDs(x) & "\mission_mission0.xml")
                ' zipLevel.Add gets a bare file name, so the entry sits at the pak root. MoveTo throws
                ' if a mission_mission0.xml is already there, which the catch message covers.
                fi.MoveTo(MyLocation.strMyLocation & "mission_mission0.xml")

                Using zipLevel As New ICSharpCode.SharpZipLib.Zip.ZipFile(InstallWhat.strDirectory & "\game\levels\" & InstallWhat.strToDs(x) & "\level.pak")
                    ' BeginUpdate and CommitUpdate rewrite the pak with the added entry. Disposal
                    ' by Using releases the file even if the commit throws.
                    zipLevel.BeginUpdate()
                    zipLevel.Add("mission_mission0.xml")
                    zipLevel.CommitUpdate()
                    zipLevel.Close()
                End Using

                Dim fiMission As New FileInfo(MyLocation.strMyLocation & "mission_mission0.xml")
                fiMission.Delete()
                Dim diLevel As DirectoryInfo
                diLevel = New DirectoryInfo(MyLocation.strMyLocation & InstallWhat.strToDs(x))
                ' A non-recursive Delete needs the folder to be empty, which holds once the XML
                ' has been moved out.
                diLevel.Delete()

                ProgressBar1.Value += 5
                x = x + 1
            Loop Until x = InstallWhat.strToDs.Length
        Catch ex As Exception
            ' Any exception in any step lands here. Levels handled before the failure keep their
            ' injected file and the backup zip remains. Closing disposes the form, which Install
            ' checks.
            MessageBox.Show("The uninstaller has encountered an error, this can mean two things:" & ControlChars.NewLine & ControlChars.NewLine & "It seems that mission_mission0.xml was already placed in the same directory as the installer. Place delete it and run the installer again." & ControlChars.NewLine & ControlChars.NewLine & "Or:" & ControlChars.NewLine & ControlChars.NewLine & "Level.pak was not found, did you select the Crysis directory?", "Error: IOException", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
        End Try

    End Sub
    Public Sub Goodies()
        Dim fzGoodies As New FastZip

        ' Overwrite.Never leaves existing copies of these extras untouched.
        fzGoodies.ExtractZip("files\files.install", InstallWhat.strDirectory, FastZip.Overwrite.Never, Nothing, "crysis_SP_cvars_settings.xls", "Goodies", False)
        fzGoodies.ExtractZip("files\files.install", InstallWhat.strDirectory, FastZip.Overwrite.Never, Nothing, "crysiscvarsvy9.gif", "Goodies", False)
        fzGoodies.ExtractZip("files\files.install", InstallWhat.strDirectory, FastZip.Overwrite.Never, Nothing, "CryConf.exe", "Goodies", False)
        fzGoodies.ExtractZip("files\files.install", InstallWhat.strDirectory, FastZip.Overwrite.Never, Nothing, "README.txt", "", False)
    End Sub
#End Region

#Region "Out Controls"
    'Buttons
    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Only Yes closes the form; No returns and leaves the page open.
        If MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Close()
        Else
            Exit Sub
        End If
    End Sub
    Private Sub btnNext_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Install enables this button only after the progress bar reaches 100.
        Thanks.Show()
        Close()
    End Sub
#End Region

End Class
