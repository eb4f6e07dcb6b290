Imports System.Collections.Generic
Imports System.IO
Imports System.Linq

''' <summary>
''' Drives the pages as a user does: the pages run on this thread's message loop, so the tests
''' pump it, and a message box is answered from a timer that ticks inside the box's own loop.
''' </summary>
Module Wizard

    Function WaitFor(ByVal done As Func(Of Boolean)) As Boolean
        Dim deadline As DateTime = DateTime.Now.AddSeconds(10)
        Do Until done() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return done()
    End Function

    Function OpenPage(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ''' <summary>A copy of the stand-in game folder, since installing changes it.</summary>
    Function GameCopy() As String
        Dim target As String = Path.Combine(Path.GetTempPath(), "Crysis-" & Guid.NewGuid().ToString("N"))
        FileIO.FileSystem.CopyDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Crysis"), target)
        Return target
    End Function

End Module

''' <summary>Clicks the named button of every message box shown until it is disposed.</summary>
Class BoxAnswer
    Implements IDisposable

    Public ReadOnly Captions As New List(Of String)
    Private ReadOnly answer As New Timer With {.Interval = 100}

    Sub New(ByVal button As String)
        AddHandler answer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                    Dim b As Button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(c) c.Text.Replace("&", "") = button)
                    If b IsNot Nothing Then
                        Captions.Add(box.Text)
                        b.PerformClick()
                    End If
                Next
            End Sub
        answer.Start()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        answer.Dispose()
    End Sub

End Class
