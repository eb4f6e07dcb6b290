<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoC
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoC))
        Me.MediumToHigh = New System.Windows.Forms.RadioButton()
        Me.Medium = New System.Windows.Forms.RadioButton()
        Me.PcType = New System.Windows.Forms.GroupBox()
        Me.High = New System.Windows.Forms.RadioButton()
        Me.LowToMedium = New System.Windows.Forms.RadioButton()
        Me.Low = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Information = New System.Windows.Forms.Label()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.picbox1 = New System.Windows.Forms.PictureBox()
        Me.PcType.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlButtons.SuspendLayout()
        CType(Me.picbox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MediumToHigh
        '
        Me.MediumToHigh.AutoSize = True
        Me.MediumToHigh.Location = New System.Drawing.Point(6, 88)
        Me.MediumToHigh.Name = "MediumToHigh"
        Me.MediumToHigh.Size = New System.Drawing.Size(120, 17)
        Me.MediumToHigh.TabIndex = 3
        Me.MediumToHigh.TabStop = True
        Me.MediumToHigh.Text = "Medium to High end"
        Me.MediumToHigh.UseVisualStyleBackColor = True
        '
        'Medium
        '
        Me.Medium.AutoSize = True
        Me.Medium.Location = New System.Drawing.Point(6, 65)
        Me.Medium.Name = "Medium"
        Me.Medium.Size = New System.Drawing.Size(83, 17)
        Me.Medium.TabIndex = 2
        Me.Medium.TabStop = True
        Me.Medium.Text = "Medium end"
        Me.Medium.UseVisualStyleBackColor = True
        '
        'PcType
        '
        Me.PcType.Controls.Add(Me.High)
        Me.PcType.Controls.Add(Me.MediumToHigh)
        Me.PcType.Controls.Add(Me.Medium)
        Me.PcType.Controls.Add(Me.LowToMedium)
        Me.PcType.Controls.Add(Me.Low)
        Me.PcType.Location = New System.Drawing.Point(207, 151)
        Me.PcType.Name = "PcType"
        Me.PcType.Size = New System.Drawing.Size(131, 138)
        Me.PcType.TabIndex = 19
        Me.PcType.TabStop = False
        Me.PcType.Text = "Type of PC"
        '
        'High
        '
        Me.High.AutoSize = True
        Me.High.Location = New System.Drawing.Point(6, 111)
        Me.High.Name = "High"
        Me.High.Size = New System.Drawing.Size(68, 17)
        Me.High.TabIndex = 4
        Me.High.TabStop = True
        Me.High.Text = "High end"
        Me.High.UseVisualStyleBackColor = True
        '
        'LowToMedium
        '
        Me.LowToMedium.AutoSize = True
        Me.LowToMedium.Location = New System.Drawing.Point(6, 42)
        Me.LowToMedium.Name = "LowToMedium"
        Me.LowToMedium.Size = New System.Drawing.Size(118, 17)
        Me.LowToMedium.TabIndex = 1
        Me.LowToMedium.TabStop = True
        Me.LowToMedium.Text = "Low to Medium end"
        Me.LowToMedium.UseVisualStyleBackColor = True
        '
        'Low
        '
        Me.Low.AutoSize = True
        Me.Low.Location = New System.Drawing.Point(6, 19)
        Me.Low.Name = "Low"
        Me.Low.Size = New System.Drawing.Size(66, 17)
        Me.Low.TabIndex = 0
        Me.Low.TabStop = True
        Me.Low.Text = "Low end"
        Me.Low.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(-4, -5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(563, 66)
        Me.Panel1.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 25)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Level of Config"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(202, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Please select your desired level of config."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Information)
        Me.GroupBox1.Location = New System.Drawing.Point(344, 151)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(197, 163)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Additional Information"
        '
        'Information
        '
        Me.Information.AutoSize = True
        Me.Information.Location = New System.Drawing.Point(6, 16)
        Me.Information.Name = "Information"
        Me.Information.Size = New System.Drawing.Size(165, 26)
        Me.Information.TabIndex = 0
        Me.Information.Text = "Hover over a button to view more" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "information"
        '
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.pnlButtons.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlButtons.Controls.Add(Me.btnPrevious)
        Me.pnlButtons.Controls.Add(Me.btnNext)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Location = New System.Drawing.Point(-8, 337)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(567, 63)
        Me.pnlButtons.TabIndex = 17
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(292, 9)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(75, 23)
        Me.btnPrevious.TabIndex = 2
        Me.btnPrevious.Text = "Previous"
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
        Me.btnNext.Location = New System.Drawing.Point(373, 9)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(467, 9)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(204, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(325, 39)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "The setup will install the configuration files based on your type of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "computer." & _
            " " & "Be sure to select the correct type, if you want +30 frames" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "per second in-game" & _
            "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'picbox1
        '
        Me.picbox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picbox1.Image = Global.Triple.My.Resources.Resources._3Dwater
        Me.picbox1.Location = New System.Drawing.Point(-4, 59)
        Me.picbox1.Name = "picbox1"
        Me.picbox1.Size = New System.Drawing.Size(177, 280)
        Me.picbox1.TabIndex = 15
        Me.picbox1.TabStop = False
        '
        'LoC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 394)
        Me.Controls.Add(Me.PcType)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.picbox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "LoC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Triple C Installer"
        Me.PcType.ResumeLayout(False)
        Me.PcType.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlButtons.ResumeLayout(False)
        CType(Me.picbox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MediumToHigh As System.Windows.Forms.RadioButton
    Friend WithEvents Medium As System.Windows.Forms.RadioButton
    Friend WithEvents PcType As System.Windows.Forms.GroupBox
    Friend WithEvents High As System.Windows.Forms.RadioButton
    Friend WithEvents LowToMedium As System.Windows.Forms.RadioButton
    Friend WithEvents Low As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Information As System.Windows.Forms.Label
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents picbox1 As System.Windows.Forms.PictureBox
End Class
