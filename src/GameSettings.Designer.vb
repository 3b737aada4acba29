<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GameSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GameSettings))
        Me.SoundCheckBox = New System.Windows.Forms.CheckBox()
        Me.EasyRadio = New System.Windows.Forms.RadioButton()
        Me.HardRadio = New System.Windows.Forms.RadioButton()
        Me.ChallengeRadio = New System.Windows.Forms.RadioButton()
        Me.MenuButton = New System.Windows.Forms.Button()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.ResetLabel = New System.Windows.Forms.Label()
        Me.SettingsLabel = New System.Windows.Forms.Label()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SoundCheckBox
        '
        Me.SoundCheckBox.AutoSize = True
        Me.SoundCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.SoundCheckBox.Checked = True
        Me.SoundCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SoundCheckBox.Font = New System.Drawing.Font("Press Start 2P", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoundCheckBox.ForeColor = System.Drawing.Color.Snow
        Me.SoundCheckBox.Location = New System.Drawing.Point(80, 170)
        Me.SoundCheckBox.Name = "SoundCheckBox"
        Me.SoundCheckBox.Size = New System.Drawing.Size(266, 32)
        Me.SoundCheckBox.TabIndex = 0
        Me.SoundCheckBox.Text = "FX Sound"
        Me.SoundCheckBox.UseVisualStyleBackColor = False
        '
        'EasyRadio
        '
        Me.EasyRadio.AutoSize = True
        Me.EasyRadio.BackColor = System.Drawing.Color.Transparent
        Me.EasyRadio.Checked = True
        Me.EasyRadio.Font = New System.Drawing.Font("Press Start 2P", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyRadio.ForeColor = System.Drawing.Color.Snow
        Me.EasyRadio.Location = New System.Drawing.Point(80, 274)
        Me.EasyRadio.Name = "EasyRadio"
        Me.EasyRadio.Size = New System.Drawing.Size(352, 32)
        Me.EasyRadio.TabIndex = 1
        Me.EasyRadio.TabStop = True
        Me.EasyRadio.Text = "Local Court"
        Me.EasyRadio.UseVisualStyleBackColor = False
        '
        'HardRadio
        '
        Me.HardRadio.AutoSize = True
        Me.HardRadio.BackColor = System.Drawing.Color.Transparent
        Me.HardRadio.Font = New System.Drawing.Font("Press Start 2P", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HardRadio.ForeColor = System.Drawing.Color.Snow
        Me.HardRadio.Location = New System.Drawing.Point(80, 328)
        Me.HardRadio.Name = "HardRadio"
        Me.HardRadio.Size = New System.Drawing.Size(352, 32)
        Me.HardRadio.TabIndex = 2
        Me.HardRadio.Text = "State Court"
        Me.HardRadio.UseVisualStyleBackColor = False
        '
        'ChallengeRadio
        '
        Me.ChallengeRadio.AutoSize = True
        Me.ChallengeRadio.BackColor = System.Drawing.Color.Transparent
        Me.ChallengeRadio.Font = New System.Drawing.Font("Press Start 2P", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChallengeRadio.ForeColor = System.Drawing.Color.Snow
        Me.ChallengeRadio.Location = New System.Drawing.Point(80, 381)
        Me.ChallengeRadio.Name = "ChallengeRadio"
        Me.ChallengeRadio.Size = New System.Drawing.Size(410, 32)
        Me.ChallengeRadio.TabIndex = 3
        Me.ChallengeRadio.Text = "Supreme Court"
        Me.ChallengeRadio.UseVisualStyleBackColor = False
        '
        'MenuButton
        '
        Me.MenuButton.BackColor = System.Drawing.Color.Transparent
        Me.MenuButton.FlatAppearance.BorderSize = 0
        Me.MenuButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.MenuButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton.Font = New System.Drawing.Font("Press Start 2P", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuButton.ForeColor = System.Drawing.Color.Snow
        Me.MenuButton.Location = New System.Drawing.Point(12, 12)
        Me.MenuButton.Name = "MenuButton"
        Me.MenuButton.Size = New System.Drawing.Size(124, 51)
        Me.MenuButton.TabIndex = 5
        Me.MenuButton.Text = "Menu"
        Me.MenuButton.UseVisualStyleBackColor = False
        '
        'ResetButton
        '
        Me.ResetButton.BackColor = System.Drawing.Color.Transparent
        Me.ResetButton.FlatAppearance.BorderSize = 0
        Me.ResetButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ResetButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ResetButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetButton.Font = New System.Drawing.Font("Press Start 2P", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.ForeColor = System.Drawing.Color.Snow
        Me.ResetButton.Location = New System.Drawing.Point(92, 421)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(154, 44)
        Me.ResetButton.TabIndex = 6
        Me.ResetButton.Text = "Reset"
        Me.ResetButton.UseVisualStyleBackColor = False
        '
        'ResetLabel
        '
        Me.ResetLabel.AutoSize = True
        Me.ResetLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResetLabel.Font = New System.Drawing.Font("Press Start 2P", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetLabel.ForeColor = System.Drawing.Color.Snow
        Me.ResetLabel.Location = New System.Drawing.Point(252, 432)
        Me.ResetLabel.Name = "ResetLabel"
        Me.ResetLabel.Size = New System.Drawing.Size(110, 24)
        Me.ResetLabel.TabIndex = 8
        Me.ResetLabel.Text = "In 3"
        '
        'SettingsLabel
        '
        Me.SettingsLabel.AutoSize = True
        Me.SettingsLabel.BackColor = System.Drawing.Color.Transparent
        Me.SettingsLabel.Font = New System.Drawing.Font("Press Start 2P", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsLabel.ForeColor = System.Drawing.Color.Snow
        Me.SettingsLabel.Location = New System.Drawing.Point(210, 75)
        Me.SettingsLabel.Name = "SettingsLabel"
        Me.SettingsLabel.Size = New System.Drawing.Size(98, 17)
        Me.SettingsLabel.TabIndex = 9
        Me.SettingsLabel.Text = "AUDIO"
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.AllowDrop = True
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(276, 124)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(226, 36)
        Me.AxWindowsMediaPlayer1.TabIndex = 10
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(246, 116)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(140, 50)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Press Start 2P", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Snow
        Me.Label1.Location = New System.Drawing.Point(75, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(302, 28)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "BGM Volume"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(383, 80)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(140, 50)
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Press Start 2P", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Snow
        Me.Label3.Location = New System.Drawing.Point(210, 229)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(188, 17)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "DIFFICULTY"
        '
        'GameSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.nigt
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(554, 517)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.SettingsLabel)
        Me.Controls.Add(Me.ResetLabel)
        Me.Controls.Add(Me.ResetButton)
        Me.Controls.Add(Me.MenuButton)
        Me.Controls.Add(Me.ChallengeRadio)
        Me.Controls.Add(Me.HardRadio)
        Me.Controls.Add(Me.EasyRadio)
        Me.Controls.Add(Me.SoundCheckBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "GameSettings"
        Me.Text = "Settings"
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SoundCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EasyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents HardRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ChallengeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents MenuButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents ResetLabel As System.Windows.Forms.Label
    Friend WithEvents SettingsLabel As System.Windows.Forms.Label
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
