Public Class Thanks

    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        'The last page: closing it ends the installer.
        Me.Close()
    End Sub

End Class
