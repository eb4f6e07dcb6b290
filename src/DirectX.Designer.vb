<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DirectX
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DirectX))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CrysisDirectory = New System.Windows.Forms.GroupBox()
        Me.txtDirectory = New System.Windows.Forms.TextBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.DirectXVersion = New System.Windows.Forms.GroupBox()
        Me.DX9 = New System.Windows.Forms.RadioButton()
        Me.DX10 = New System.Windows.Forms.RadioButton()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.picbox1 = New System.Windows.Forms.PictureBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1.SuspendLayout()
        Me.CrysisDirectory.SuspendLayout()
        Me.DirectXVersion.SuspendLayout()
        Me.pnlButtons.SuspendLayout()
        CType(Me.picbox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.Label1.Size = New System.Drawing.Size(76, 25)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "DirectX"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(282, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Please select your Crysis directory and DirectX version."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(204, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(318, 26)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "The setup will install Triple C into the directory where Crysis is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "installed, for the DirectX version you play it with."
        '
        'CrysisDirectory
        '
        Me.CrysisDirectory.Controls.Add(Me.txtDirectory)
        Me.CrysisDirectory.Controls.Add(Me.btnBrowse)
        Me.CrysisDirectory.Location = New System.Drawing.Point(207, 151)
        Me.CrysisDirectory.Name = "CrysisDirectory"
        Me.CrysisDirectory.Size = New System.Drawing.Size(334, 52)
        Me.CrysisDirectory.TabIndex = 19
        Me.CrysisDirectory.TabStop = False
        Me.CrysisDirectory.Text = "Crysis directory"
        '
        'txtDirectory
        '
        Me.txtDirectory.Location = New System.Drawing.Point(6, 20)
        Me.txtDirectory.Name = "txtDirectory"
        Me.txtDirectory.Size = New System.Drawing.Size(241, 20)
        Me.txtDirectory.TabIndex = 0
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(253, 18)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse.TabIndex = 1
        Me.btnBrowse.Text = "Browse..."
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'DirectXVersion
        '
        Me.DirectXVersion.Controls.Add(Me.DX9)
        Me.DirectXVersion.Controls.Add(Me.DX10)
        Me.DirectXVersion.Location = New System.Drawing.Point(207, 215)
        Me.DirectXVersion.Name = "DirectXVersion"
        Me.DirectXVersion.Size = New System.Drawing.Size(131, 69)
        Me.DirectXVersion.TabIndex = 20
        Me.DirectXVersion.TabStop = False
        Me.DirectXVersion.Text = "DirectX version"
        '
        'DX9
        '
        Me.DX9.AutoSize = True
        Me.DX9.Location = New System.Drawing.Point(6, 19)
        Me.DX9.Name = "DX9"
        Me.DX9.Size = New System.Drawing.Size(76, 17)
        Me.DX9.TabIndex = 0
        Me.DX9.TabStop = True
        Me.DX9.Text = "DirectX 9"
        Me.DX9.UseVisualStyleBackColor = True
        '
        'DX10
        '
        Me.DX10.AutoSize = True
        Me.DX10.Location = New System.Drawing.Point(6, 42)
        Me.DX10.Name = "DX10"
        Me.DX10.Size = New System.Drawing.Size(82, 17)
        Me.DX10.TabIndex = 1
        Me.DX10.TabStop = True
        Me.DX10.Text = "DirectX 10"
        Me.DX10.UseVisualStyleBackColor = True
        '
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.pnlButtons.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlButtons.Controls.Add(Me.btnNext)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Location = New System.Drawing.Point(-8, 337)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(567, 63)
        Me.pnlButtons.TabIndex = 17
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
        'picbox1
        '
        Me.picbox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picbox1.Image = Global.Triple.My.Resources.Resources.HDR
        Me.picbox1.Location = New System.Drawing.Point(-4, 59)
        Me.picbox1.Name = "picbox1"
        Me.picbox1.Size = New System.Drawing.Size(177, 280)
        Me.picbox1.TabIndex = 15
        Me.picbox1.TabStop = False
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Select the directory where Crysis is installed."
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'DirectX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 394)
        Me.Controls.Add(Me.CrysisDirectory)
        Me.Controls.Add(Me.DirectXVersion)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.picbox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DirectX"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Triple C Installer"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.CrysisDirectory.ResumeLayout(False)
        Me.CrysisDirectory.PerformLayout()
        Me.DirectXVersion.ResumeLayout(False)
        Me.DirectXVersion.PerformLayout()
        Me.pnlButtons.ResumeLayout(False)
        CType(Me.picbox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CrysisDirectory As System.Windows.Forms.GroupBox
    Friend WithEvents txtDirectory As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents DirectXVersion As System.Windows.Forms.GroupBox
    Friend WithEvents DX9 As System.Windows.Forms.RadioButton
    Friend WithEvents DX10 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents picbox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
