<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GameMenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GameMenu))
        Me.PlayButton = New System.Windows.Forms.Button()
        Me.SettingButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.HighScoreButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'PlayButton
        '
        Me.PlayButton.BackColor = System.Drawing.Color.Transparent
        Me.PlayButton.FlatAppearance.BorderSize = 0
        Me.PlayButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PlayButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.PlayButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayButton.Font = New System.Drawing.Font("Press Start 2P", 25.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayButton.ForeColor = System.Drawing.Color.Black
        Me.PlayButton.Location = New System.Drawing.Point(224, 52)
        Me.PlayButton.Name = "PlayButton"
        Me.PlayButton.Size = New System.Drawing.Size(296, 89)
        Me.PlayButton.TabIndex = 0
        Me.PlayButton.Text = "Play"
        Me.PlayButton.UseVisualStyleBackColor = False
        '
        'SettingButton
        '
        Me.SettingButton.BackColor = System.Drawing.Color.Transparent
        Me.SettingButton.FlatAppearance.BorderSize = 0
        Me.SettingButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SettingButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.SettingButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingButton.Font = New System.Drawing.Font("Press Start 2P", 25.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingButton.ForeColor = System.Drawing.Color.Black
        Me.SettingButton.Location = New System.Drawing.Point(170, 136)
        Me.SettingButton.Name = "SettingButton"
        Me.SettingButton.Size = New System.Drawing.Size(447, 105)
        Me.SettingButton.TabIndex = 1
        Me.SettingButton.Text = "Settings"
        Me.SettingButton.UseVisualStyleBackColor = False
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.FlatAppearance.BorderSize = 0
        Me.ExitButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ExitButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ExitButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitButton.Font = New System.Drawing.Font("Press Start 2P", 25.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.ForeColor = System.Drawing.Color.Black
        Me.ExitButton.Location = New System.Drawing.Point(210, 360)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(296, 89)
        Me.ExitButton.TabIndex = 2
        Me.ExitButton.Text = "Exit"
        Me.ExitButton.UseVisualStyleBackColor = False
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.BackColor = System.Drawing.Color.Transparent
        Me.NameLabel.Font = New System.Drawing.Font("Magneto", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.ForeColor = System.Drawing.Color.OrangeRed
        Me.NameLabel.Location = New System.Drawing.Point(13, 13)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(74, 36)
        Me.NameLabel.TabIndex = 3
        Me.NameLabel.Text = "Sam"
        '
        'HighScoreButton
        '
        Me.HighScoreButton.BackColor = System.Drawing.Color.Transparent
        Me.HighScoreButton.FlatAppearance.BorderSize = 0
        Me.HighScoreButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.HighScoreButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.HighScoreButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HighScoreButton.Font = New System.Drawing.Font("Press Start 2P", 25.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HighScoreButton.ForeColor = System.Drawing.Color.Black
        Me.HighScoreButton.Location = New System.Drawing.Point(147, 235)
        Me.HighScoreButton.Name = "HighScoreButton"
        Me.HighScoreButton.Size = New System.Drawing.Size(489, 119)
        Me.HighScoreButton.TabIndex = 4
        Me.HighScoreButton.Text = "Highscores"
        Me.HighScoreButton.UseVisualStyleBackColor = False
        '
        'GameMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Wild_west_background_720
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(724, 497)
        Me.Controls.Add(Me.HighScoreButton)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.SettingButton)
        Me.Controls.Add(Me.PlayButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "GameMenu"
        Me.Text = "Menu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PlayButton As System.Windows.Forms.Button
    Friend WithEvents SettingButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents HighScoreButton As System.Windows.Forms.Button

End Class
