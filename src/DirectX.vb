Public Class DirectX

#Region "Button cancel/next/browse"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'Closes the form on YES.
        If MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        'Lets the user pick the Crysis directory instead of typing it.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            txtDirectory.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        'Show the level of config form, and closes this form.
        LoC.Show()
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' Saves the directory and the DirectX version, the first part of the config's name, and
    ''' enables Next once both are given.
    ''' </summary>
    Private Sub DX9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DX9.CheckedChanged, DX10.CheckedChanged, txtDirectory.TextChanged
        InstallWhat.strDirectory = txtDirectory.Text
        If DX9.Checked Then InstallWhat.Selection(0) = "DX9"
        If DX10.Checked Then InstallWhat.Selection(0) = "DX10"
        btnNext.Enabled = (DX9.Checked Or DX10.Checked) AndAlso txtDirectory.Text <> ""
    End Sub
End Class
