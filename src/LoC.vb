Public Class LoC
    Dim selectionlevel As String
    Dim intCheck As Integer

#Region "Button cancel/next/previous"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Only a Yes answer closes the form; No leaves the wizard where it is.
        'Ask the question.
        'Closes the form on YES.
        If MessageBox.Show("Are you sure you want to stop the installation?", "Exit?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        'Shows DX form and closes the current form.
        DirectX.Show()
        ' The earlier step is shown before this form closes.
        Me.Close()
    End Sub

#End Region

#Region "Mouse moves"
    ''' <summary>
    ''' Every radio button runs this handler, both when it gains and when it loses its check, so
    ''' Selection(1) takes the level of whichever button fired last.
    ''' </summary>
    Private Sub Low_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Low.CheckedChanged, LowToMedium.CheckedChanged, Medium.CheckedChanged, MediumToHigh.CheckedChanged, High.CheckedChanged
        'Selection function for the string, so we can save it to the array.
        If sender Is Low Then selectionlevel = "1"
        ' Levels run from "1" for Low to "5" for High, in the same order as the buttons top to
        ' bottom.
        If sender Is LowToMedium Then selectionlevel = "2"
        If sender Is Medium Then selectionlevel = "3"
        If sender Is MediumToHigh Then selectionlevel = "4"
        If sender Is High Then selectionlevel = "5"
        'Save the string into the array.
        InstallWhat.Selection(1) = selectionlevel
        'check so we won't allow them to click next, without checking a radiobutton first.
        If selectionlevel = "" Then
            Exit Sub
        End If
        'Enable the next button, so we can continue.
        btnNext.Enabled = True
    End Sub
    ''' <summary>
    ''' The specs stay shown until the pointer reaches the form surface again.
    ''' </summary>
    Private Sub Low_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Low.MouseEnter, LowToMedium.MouseEnter, Medium.MouseEnter, MediumToHigh.MouseEnter, High.MouseEnter
        'Shows related info on certain buttons. When enter.
        If sender Is Low Then
            'Display specifics for low config.
            Information.Text = "CPU: " & vbCrLf & "Single core processor" & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "8600/8500 256MB and below" & vbCrLf & vbCrLf & "RAM: " & vbCrLf & "512MB"
        End If
        If sender Is LowToMedium Then
            Information.Text = "CPU: " & vbCrLf & "Single or Dual core processor" & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "8800GT 256-320MB, 7950Gt and up" & vbCrLf & vbCrLf & "RAM: " & vbCrLf & " 512MB - 1GB"
        End If
        If sender Is Medium Then
            Information.Text = "CPU: " & vbCrLf & "Dual core processor " & vbCrLf & vbCrLf & "Graphics:" & vbCrLf & "8800GT/GTS [old]320-640MB" & vbCrLf & vbCrLf & "RAM:" & vbCrLf & "1GB and up"
        End If
        If sender Is MediumToHigh Then
            Information.Text = "CPU:" & vbCrLf & "Dual or More core processor " & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "8800GT/GTS [g92]512 and up" & vbCrLf & vbCrLf & "RAM:" & vbCrLf & "2Gb and up"
        End If
        If sender Is High Then
            Information.Text = "CPU: " & vbCrLf & "Dual or More core processor" & vbCrLf & vbCrLf & "Graphics: " & vbCrLf & "8800GTx-Ultra and up" & vbCrLf & vbCrLf & "RAM:" & vbCrLf & "2-4GB and up ."
        End If
    End Sub

    ''' <summary>
    ''' This fires when the pointer moves from a child control back onto the form itself, which
    ''' restores the hover prompt.
    ''' </summary>
    Private Sub LevelOfConfig_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        'Back to normal, when you leave the groupboxes with the enclosing buttons.
        Information.Text = "Hover over a button to view more" & vbCrLf & "information."
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        'Show the additional information form, and closes this form.
        Additional.Show()
        Me.Close()
    End Sub
#End Region
End Class
