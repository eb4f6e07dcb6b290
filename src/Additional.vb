''' <summary>
''' Stores the wizard choices made on this form in the shared InstallWhat.Selection array and
''' enables Next once enough choices exist. Selection(2) holds the checkbox answer ("Yes"/"No"),
''' Selection(3) the config style and Selection(4) the target config file. intCheck counts the form
''' load plus every CheckedChanged event from the two radio-button pairs, and EnableNext checks both
''' that count and the buttons themselves. Next opens Installing and Previous opens LoC, and each
''' then closes this form.
''' </summary>
Public Class Additional
    ''' <summary>
    ''' Starts at zero. Load adds one, and every CheckedChanged from either radio pair adds one,
    ''' including the event raised when a button becomes unchecked.
    ''' </summary>
    Dim intCheck As Integer
    Private Sub InstallToD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstallToD.CheckedChanged
        If InstallToD.Checked = True Then
            InstallWhat.Selection(2) = "Yes"
        Else
            InstallWhat.Selection(2) = "No"
        End If
    End Sub

    ''' <summary>
    ''' Handles both buttons of the pair, so sender decides which value is written.
    ''' </summary>
    Private Sub Advanced_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Advanced.CheckedChanged, Beginner.CheckedChanged
        If sender Is Advanced Then
            InstallWhat.Selection(3) = "Advanced"
        ElseIf sender Is Beginner Then
            InstallWhat.Selection(3) = "Beginner"
        End If
        ' For example, the load (1) plus one pick in each pair (2, then 3) reaches the threshold.
        intCheck += 1
        EnableNext()
    End Sub

    Private Sub InstallAutoexec_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstallAutoexec.CheckedChanged, installSystem.CheckedChanged
        If sender Is InstallAutoexec Then
            InstallWhat.Selection(4) = "Autoexec.cfg"
        ElseIf sender Is installSystem Then
            InstallWhat.Selection(4) = "System.cfg"
        End If
        intCheck += 1
        EnableNext()
    End Sub

    Private Sub Additional_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Counts as one of the three steps EnableNext() waits for.
        intCheck += 1
    End Sub

    Sub EnableNext()
        ' The count alone is not enough, because repeated clicks within one pair can also reach
        ' three. The Checked tests require a choice in both pairs. Nothing here disables the
        ' button again.
        If intCheck >= 3 AndAlso (Advanced.Checked Or Beginner.Checked) AndAlso (InstallAutoexec.Checked Or installSystem.Checked) Then
            btnNext.Enabled = True
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Installing.Show()
        Me.Close()
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        'Shows the level of config form and closes the current form.
        LoC.Show()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Only a Yes answer closes the form. No leaves it open with the current choices kept.
        If (MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
            Me.Close()
        Else
            Return
        End If
    End Sub

    Private Sub ToD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToD.MouseEnter
        lblInfo.Text = "If you select this you the installer" & vbCrLf & "will install SkyForge's Time of Day modification." _
        & vbCrLf & "Which makes Crysis's environment look more" & vbCrLf & "realistic than ever before."
    End Sub

    Private Sub InstallAutoexec_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles InstallAutoexec.MouseEnter

    End Sub

    Private Sub GroupBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.MouseEnter
        lblInfo.Text = "Beginner user configs contains information on" & vbCrLf & "almost every cvar used in Triple C V1.3." _
        & vbCrLf & "While Advanced user configs do not."
    End Sub

    Private Sub ConfigFile_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfigFile.MouseEnter
        lblInfo.Text = "If you choose system.cfg; custom sound" & vbCrLf & "settings will not be applied"
    End Sub

    ''' <summary>
    ''' Restores the default hint when the pointer moves onto the form itself.
    ''' </summary>
    Private Sub Additional_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        lblInfo.Text = "Hover over a button to view more" & vbCrLf & "information"
    End Sub
End Class
