Imports Microsoft.VisualBasic
Imports System

Imports System.Windows.Forms
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports System.Runtime.InteropServices
Imports System.Reflection
Imports ICSharpCode.SharpZipLib.Core
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.GZip
Imports ICSharpCode.SharpZipLib.Tar

Module InstallWhat

    Public strDirectory As String
    ''' <summary>
    ''' Slots 0, 1 and 3 form the config entry prefix, slot 2 set to "Yes" turns on the ToD files,
    ''' and slot 4 picks autoexec.cfg over system.cfg.
    ''' </summary>
    Public Selection(5) As String
    ''' <summary>
    ''' InjectToD injects each of these levels in turn, 5 progress each, so the nine make the 45 Install counts on.
    ''' </summary>
    Public strToDs() As String = New String() {"ascension", "harbor", "ice", "Island", "mine", "rescue", "sphere", "tank", "village"}

    Public Sub Backup()

        Dim strBackup As String

        'Backup
        strBackup = "Crysis-Level-Folder-Backup.zip"
        Dim fi As New FileInfo(MyLocation.strMyLocation & strBackup) 'Puts a path to the location of the backup
        Dim fzBackup As New FastZip
        ' The zip is written to the working directory, but fi points into
        ' MyLocation.strMyLocation, so the move below only finds it when both are the same folder.
        fzBackup.CreateZip(strBackup, strDirectory & "\game\levels\", True, "") 'Creates the backup
        fi.MoveTo(strDirectory & "\" & strBackup) 'Moves the backup to the game directory

    End Sub


    Public Declare Function GetScrollPos Lib "user32" _
        (ByVal hWnd As IntPtr, ByVal nBar As Integer) As Integer
    Public Declare Function SetScrollPos Lib "user32" _
       (ByVal hWnd As IntPtr, ByVal nBar As Integer, ByVal nPos As Integer, ByVal bRedraw As Boolean) As Integer
    Public Declare Function PostMessageA Lib "user32" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Boolean


End Module
