<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Game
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
        Me.MenuButton = New System.Windows.Forms.Button()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.ScoreNumber = New System.Windows.Forms.Label()
        Me.TrialInfoTitle = New System.Windows.Forms.Label()
        Me.TrialInfo = New Hangman_Major.TransparentRichTextBox()
        Me.HangmanImage = New System.Windows.Forms.PictureBox()
        Me.Hangman2Image = New System.Windows.Forms.PictureBox()
        Me.Hangman3Image = New System.Windows.Forms.PictureBox()
        Me.Letter1 = New System.Windows.Forms.Label()
        Me.Letter2 = New System.Windows.Forms.Label()
        Me.Letter3 = New System.Windows.Forms.Label()
        Me.Letter4 = New System.Windows.Forms.Label()
        Me.Letter5 = New System.Windows.Forms.Label()
        Me.Letter6 = New System.Windows.Forms.Label()
        Me.Letter7 = New System.Windows.Forms.Label()
        Me.Letter8 = New System.Windows.Forms.Label()
        Me.Letter9 = New System.Windows.Forms.Label()
        Me.Letter10 = New System.Windows.Forms.Label()
        Me.Letter11 = New System.Windows.Forms.Label()
        Me.Letter12 = New System.Windows.Forms.Label()
        Me.Line1 = New Hangman_Major.TransparentControl()
        Me.Line2 = New Hangman_Major.TransparentControl()
        Me.Line3 = New Hangman_Major.TransparentControl()
        Me.Line4 = New Hangman_Major.TransparentControl()
        Me.Line5 = New Hangman_Major.TransparentControl()
        Me.Line6 = New Hangman_Major.TransparentControl()
        Me.Line7 = New Hangman_Major.TransparentControl()
        Me.Line8 = New Hangman_Major.TransparentControl()
        Me.Line9 = New Hangman_Major.TransparentControl()
        Me.Line10 = New Hangman_Major.TransparentControl()
        Me.Line11 = New Hangman_Major.TransparentControl()
        Me.Line12 = New Hangman_Major.TransparentControl()
        Me.WrongGuesses = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PlayButton = New System.Windows.Forms.Button()
        Me.WordList = New System.Windows.Forms.ListBox()
        Me.Restricted = New System.Windows.Forms.ListBox()
        CType(Me.HangmanImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hangman2Image, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hangman3Image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.MenuButton.TabIndex = 0
        Me.MenuButton.Text = "Menu"
        Me.MenuButton.UseVisualStyleBackColor = False
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.BackColor = System.Drawing.Color.Transparent
        Me.NameLabel.Font = New System.Drawing.Font("Magneto", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.ForeColor = System.Drawing.Color.OrangeRed
        Me.NameLabel.Location = New System.Drawing.Point(150, 20)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(74, 36)
        Me.NameLabel.TabIndex = 1
        Me.NameLabel.Text = "Sam"
        '
        'ScoreNumber
        '
        Me.ScoreNumber.AutoSize = True
        Me.ScoreNumber.BackColor = System.Drawing.Color.Transparent
        Me.ScoreNumber.Font = New System.Drawing.Font("Press Start 2P", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreNumber.ForeColor = System.Drawing.Color.Gold
        Me.ScoreNumber.Location = New System.Drawing.Point(690, 20)
        Me.ScoreNumber.Name = "ScoreNumber"
        Me.ScoreNumber.Size = New System.Drawing.Size(28, 28)
        Me.ScoreNumber.TabIndex = 2
        Me.ScoreNumber.Text = "0"
        '
        'TrialInfoTitle
        '
        Me.TrialInfoTitle.AutoSize = True
        Me.TrialInfoTitle.BackColor = System.Drawing.Color.Transparent
        Me.TrialInfoTitle.Font = New System.Drawing.Font("Press Start 2P", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrialInfoTitle.ForeColor = System.Drawing.Color.Snow
        Me.TrialInfoTitle.Location = New System.Drawing.Point(250, 75)
        Me.TrialInfoTitle.Name = "TrialInfoTitle"
        Me.TrialInfoTitle.Size = New System.Drawing.Size(250, 28)
        Me.TrialInfoTitle.TabIndex = 3
        Me.TrialInfoTitle.Text = "Trial Info"
        '
        'TrialInfo
        '
        Me.TrialInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TrialInfo.Font = New System.Drawing.Font("Stencil", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrialInfo.Location = New System.Drawing.Point(250, 110)
        Me.TrialInfo.Name = "TrialInfo"
        Me.TrialInfo.ReadOnly = True
        Me.TrialInfo.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.TrialInfo.Size = New System.Drawing.Size(420, 250)
        Me.TrialInfo.TabIndex = 4
        Me.TrialInfo.TabStop = False
        Me.TrialInfo.Text = ""
        '
        'HangmanImage
        '
        Me.HangmanImage.BackColor = System.Drawing.Color.Transparent
        Me.HangmanImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HangmanImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HangmanImage.Location = New System.Drawing.Point(60, 80)
        Me.HangmanImage.Name = "HangmanImage"
        Me.HangmanImage.Size = New System.Drawing.Size(180, 240)
        Me.HangmanImage.TabIndex = 5
        Me.HangmanImage.TabStop = False
        Me.HangmanImage.Visible = False
        '
        'Hangman2Image
        '
        Me.Hangman2Image.BackColor = System.Drawing.Color.Transparent
        Me.Hangman2Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Hangman2Image.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hangman2Image.Location = New System.Drawing.Point(310, 80)
        Me.Hangman2Image.Name = "Hangman2Image"
        Me.Hangman2Image.Size = New System.Drawing.Size(180, 240)
        Me.Hangman2Image.TabIndex = 6
        Me.Hangman2Image.TabStop = False
        Me.Hangman2Image.Visible = False
        '
        'Hangman3Image
        '
        Me.Hangman3Image.BackColor = System.Drawing.Color.Transparent
        Me.Hangman3Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Hangman3Image.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hangman3Image.Location = New System.Drawing.Point(560, 80)
        Me.Hangman3Image.Name = "Hangman3Image"
        Me.Hangman3Image.Size = New System.Drawing.Size(180, 240)
        Me.Hangman3Image.TabIndex = 7
        Me.Hangman3Image.TabStop = False
        Me.Hangman3Image.Visible = False
        '
        'Letter1
        '
        Me.Letter1.BackColor = System.Drawing.Color.Transparent
        Me.Letter1.Font = New System.Drawing.Font("Press Start 2P", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letter1.ForeColor = System.Drawing.Color.Black
        Me.Letter1.Location = New System.Drawing.Point(20, 370)
        Me.Letter1.Name = "Letter1"
        Me.Letter1.Size = New System.Drawing.Size(50, 40)
        Me.Letter1.TabIndex = 8
        Me.Letter1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Letter2
        '
        Me.Letter2.BackColor = System.Drawing.Color.Transparent
        Me.Letter2.Font = New System.Drawing.Font("Press Start 2P", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letter2.ForeColor = System.Drawing.Color.Black
        Me.Letter2.Location = New System.Drawing.Point(82, 370)
        Me.Letter2.Name = "Letter2"
        Me.Letter2.Size = New System.Drawing.Size(50, 40)
        Me.Letter2.TabIndex = 9
        Me.Letter2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Letter3
        '
        Me.Letter3.BackColor = System.Drawing.Color.Transparent
        Me.Letter3.Font = New System.Drawing.Font("Press Start 2P", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letter3.ForeColor = System.Drawing.Color.Black
        Me.Letter3.Location = New System.Drawing.Point(144, 370)
        Me.Letter3.Name = "Letter3"
        Me.Letter3.Size = New System.Drawing.Size(50, 40)
        Me.Letter3.TabIndex = 10
        Me.Letter3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Letter4
        '
        Me.Letter4.BackColor = System.Drawing.Color.Transparent
        Me.Letter4.Font = New System.Drawing.Font("Press Start 2P", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letter4.ForeColor = System.Drawing.Color.Black
        Me.Letter4.Location = New System.Drawing.Point(206, 370)
        Me.Letter4.Name = "Letter4"
        Me.Letter4.Size = New System.Drawing.Size(50, 40)
        Me.Letter4.TabIndex = 11
        Me.Letter4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Letter5
        '
        Me.Letter5.BackColor = System.Drawing.Color.Transparent
        Me.Letter5.Font = New System.Drawing.Font("Press Start 2P", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letter5.ForeColor = System.Drawing.Color.Black
        Me.Letter5.Location = New System.Drawing.Point(268, 370)
        Me.Letter5.Name = "Letter5"
        Me.Letter5.Size = New System.Drawing.Size(50, 40)
        Me.Letter5.TabIndex = 12
        Me.Letter5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Letter6
        '
        Me.Letter6.BackColor = System.Drawing.Color.Transparent
        Me.Letter6.Font = New System.Drawing.Font("Press Start 2P", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letter6.ForeColor = System.Drawing.Color.Black
        Me.Letter6.Location = New System.Drawing.Point(330, 370)
        Me.Letter6.Name = "Letter6"
        Me.Letter6.Size = New System.Drawing.Size(50, 40)
        Me.Letter6.TabIndex = 13
        Me.Letter6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Letter7
        '
        Me.Letter7.BackColor = System.Drawing.Color.Transparent
        Me.Letter7.Font = New System.Drawing.Font("Press Start 2P", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letter7.ForeColor = System.Drawing.Color.Black
        Me.Letter7.Location = New System.Drawing.Point(392, 370)
        Me.Letter7.Name = "Letter7"
        Me.Letter7.Size = New System.Drawing.Size(50, 40)
        Me.Letter7.TabIndex = 14
        Me.Letter7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Letter8
        '
        Me.Letter8.BackColor = System.Drawing.Color.Transparent
        Me.Letter8.Font = New System.Drawing.Font("Press Start 2P", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letter8.ForeColor = System.Drawing.Color.Black
        Me.Letter8.Location = New System.Drawing.Point(454, 370)
        Me.Letter8.Name = "Letter8"
        Me.Letter8.Size = New System.Drawing.Size(50, 40)
        Me.Letter8.TabIndex = 15
        Me.Letter8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Letter9
        '
        Me.Letter9.BackColor = System.Drawing.Color.Transparent
        Me.Letter9.Font = New System.Drawing.Font("Press Start 2P", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letter9.ForeColor = System.Drawing.Color.Black
        Me.Letter9.Location = New System.Drawing.Point(516, 370)
        Me.Letter9.Name = "Letter9"
        Me.Letter9.Size = New System.Drawing.Size(50, 40)
        Me.Letter9.TabIndex = 16
        Me.Letter9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Letter10
        '
        Me.Letter10.BackColor = System.Drawing.Color.Transparent
        Me.Letter10.Font = New System.Drawing.Font("Press Start 2P", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letter10.ForeColor = System.Drawing.Color.Black
        Me.Letter10.Location = New System.Drawing.Point(578, 370)
        Me.Letter10.Name = "Letter10"
        Me.Letter10.Size = New System.Drawing.Size(50, 40)
        Me.Letter10.TabIndex = 17
        Me.Letter10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Letter11
        '
        Me.Letter11.BackColor = System.Drawing.Color.Transparent
        Me.Letter11.Font = New System.Drawing.Font("Press Start 2P", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letter11.ForeColor = System.Drawing.Color.Black
        Me.Letter11.Location = New System.Drawing.Point(640, 370)
        Me.Letter11.Name = "Letter11"
        Me.Letter11.Size = New System.Drawing.Size(50, 40)
        Me.Letter11.TabIndex = 18
        Me.Letter11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Letter12
        '
        Me.Letter12.BackColor = System.Drawing.Color.Transparent
        Me.Letter12.Font = New System.Drawing.Font("Press Start 2P", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letter12.ForeColor = System.Drawing.Color.Black
        Me.Letter12.Location = New System.Drawing.Point(702, 370)
        Me.Letter12.Name = "Letter12"
        Me.Letter12.Size = New System.Drawing.Size(50, 40)
        Me.Letter12.TabIndex = 19
        Me.Letter12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Black
        Me.Line1.Location = New System.Drawing.Point(20, 412)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(50, 5)
        Me.Line1.TabIndex = 20
        Me.Line1.Visible = False
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.Black
        Me.Line2.Location = New System.Drawing.Point(82, 412)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(50, 5)
        Me.Line2.TabIndex = 21
        Me.Line2.Visible = False
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.Color.Black
        Me.Line3.Location = New System.Drawing.Point(144, 412)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(50, 5)
        Me.Line3.TabIndex = 22
        Me.Line3.Visible = False
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.Color.Black
        Me.Line4.Location = New System.Drawing.Point(206, 412)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(50, 5)
        Me.Line4.TabIndex = 23
        Me.Line4.Visible = False
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.Color.Black
        Me.Line5.Location = New System.Drawing.Point(268, 412)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(50, 5)
        Me.Line5.TabIndex = 24
        Me.Line5.Visible = False
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.Color.Black
        Me.Line6.Location = New System.Drawing.Point(330, 412)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(50, 5)
        Me.Line6.TabIndex = 25
        Me.Line6.Visible = False
        '
        'Line7
        '
        Me.Line7.BackColor = System.Drawing.Color.Black
        Me.Line7.Location = New System.Drawing.Point(392, 412)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(50, 5)
        Me.Line7.TabIndex = 26
        Me.Line7.Visible = False
        '
        'Line8
        '
        Me.Line8.BackColor = System.Drawing.Color.Black
        Me.Line8.Location = New System.Drawing.Point(454, 412)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(50, 5)
        Me.Line8.TabIndex = 27
        Me.Line8.Visible = False
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.Color.Black
        Me.Line9.Location = New System.Drawing.Point(516, 412)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(50, 5)
        Me.Line9.TabIndex = 28
        Me.Line9.Visible = False
        '
        'Line10
        '
        Me.Line10.BackColor = System.Drawing.Color.Black
        Me.Line10.Location = New System.Drawing.Point(578, 412)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(50, 5)
        Me.Line10.TabIndex = 29
        Me.Line10.Visible = False
        '
        'Line11
        '
        Me.Line11.BackColor = System.Drawing.Color.Black
        Me.Line11.Location = New System.Drawing.Point(640, 412)
        Me.Line11.Name = "Line11"
        Me.Line11.Size = New System.Drawing.Size(50, 5)
        Me.Line11.TabIndex = 30
        Me.Line11.Visible = False
        '
        'Line12
        '
        Me.Line12.BackColor = System.Drawing.Color.Black
        Me.Line12.Location = New System.Drawing.Point(702, 412)
        Me.Line12.Name = "Line12"
        Me.Line12.Size = New System.Drawing.Size(50, 5)
        Me.Line12.TabIndex = 31
        Me.Line12.Visible = False
        '
        'WrongGuesses
        '
        Me.WrongGuesses.AutoSize = True
        Me.WrongGuesses.BackColor = System.Drawing.Color.Transparent
        Me.WrongGuesses.Font = New System.Drawing.Font("Press Start 2P", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WrongGuesses.ForeColor = System.Drawing.Color.Crimson
        Me.WrongGuesses.Location = New System.Drawing.Point(20, 450)
        Me.WrongGuesses.Name = "WrongGuesses"
        Me.WrongGuesses.Size = New System.Drawing.Size(24, 24)
        Me.WrongGuesses.TabIndex = 32
        Me.WrongGuesses.Text = " "
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Font = New System.Drawing.Font("Press Start 2P", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(620, 445)
        Me.TextBox1.MaxLength = 1
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(50, 35)
        Me.TextBox1.TabIndex = 33
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.PlayButton.Location = New System.Drawing.Point(300, 430)
        Me.PlayButton.Name = "PlayButton"
        Me.PlayButton.Size = New System.Drawing.Size(200, 70)
        Me.PlayButton.TabIndex = 34
        Me.PlayButton.Text = "Play"
        Me.PlayButton.UseVisualStyleBackColor = False
        '
        'WordList
        '
        Me.WordList.FormattingEnabled = True
        Me.WordList.Location = New System.Drawing.Point(700, 80)
        Me.WordList.Name = "WordList"
        Me.WordList.Size = New System.Drawing.Size(40, 20)
        Me.WordList.TabIndex = 35
        Me.WordList.Visible = False
        '
        'Restricted
        '
        Me.Restricted.FormattingEnabled = True
        Me.Restricted.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", " ", "!", """", "#", "$", "%", "&", "'", "(", ")", "*", "+", ",", "-", ".", "/", ":", ";", "<", "=", ">", "?", "@", "[", "\", "]", "^", "_", "`", "{", "|", "}", "~"})
        Me.Restricted.Location = New System.Drawing.Point(700, 110)
        Me.Restricted.Name = "Restricted"
        Me.Restricted.Size = New System.Drawing.Size(40, 20)
        Me.Restricted.TabIndex = 36
        Me.Restricted.Visible = False
        '
        'Game
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Hangman_Major.My.Resources.Resources.GameBackground_2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(780, 520)
        Me.Controls.Add(Me.Restricted)
        Me.Controls.Add(Me.WordList)
        Me.Controls.Add(Me.PlayButton)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.WrongGuesses)
        Me.Controls.Add(Me.Line12)
        Me.Controls.Add(Me.Line11)
        Me.Controls.Add(Me.Line10)
        Me.Controls.Add(Me.Line9)
        Me.Controls.Add(Me.Line8)
        Me.Controls.Add(Me.Line7)
        Me.Controls.Add(Me.Line6)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.Letter12)
        Me.Controls.Add(Me.Letter11)
        Me.Controls.Add(Me.Letter10)
        Me.Controls.Add(Me.Letter9)
        Me.Controls.Add(Me.Letter8)
        Me.Controls.Add(Me.Letter7)
        Me.Controls.Add(Me.Letter6)
        Me.Controls.Add(Me.Letter5)
        Me.Controls.Add(Me.Letter4)
        Me.Controls.Add(Me.Letter3)
        Me.Controls.Add(Me.Letter2)
        Me.Controls.Add(Me.Letter1)
        Me.Controls.Add(Me.Hangman3Image)
        Me.Controls.Add(Me.Hangman2Image)
        Me.Controls.Add(Me.HangmanImage)
        Me.Controls.Add(Me.TrialInfo)
        Me.Controls.Add(Me.TrialInfoTitle)
        Me.Controls.Add(Me.ScoreNumber)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.MenuButton)
        Me.MaximizeBox = False
        Me.Name = "Game"
        Me.Text = "Hangman"
        CType(Me.HangmanImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hangman2Image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hangman3Image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuButton As System.Windows.Forms.Button
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents ScoreNumber As System.Windows.Forms.Label
    Friend WithEvents TrialInfoTitle As System.Windows.Forms.Label
    Friend WithEvents TrialInfo As Hangman_Major.TransparentRichTextBox
    Friend WithEvents HangmanImage As System.Windows.Forms.PictureBox
    Friend WithEvents Hangman2Image As System.Windows.Forms.PictureBox
    Friend WithEvents Hangman3Image As System.Windows.Forms.PictureBox
    Friend WithEvents Letter1 As System.Windows.Forms.Label
    Friend WithEvents Letter2 As System.Windows.Forms.Label
    Friend WithEvents Letter3 As System.Windows.Forms.Label
    Friend WithEvents Letter4 As System.Windows.Forms.Label
    Friend WithEvents Letter5 As System.Windows.Forms.Label
    Friend WithEvents Letter6 As System.Windows.Forms.Label
    Friend WithEvents Letter7 As System.Windows.Forms.Label
    Friend WithEvents Letter8 As System.Windows.Forms.Label
    Friend WithEvents Letter9 As System.Windows.Forms.Label
    Friend WithEvents Letter10 As System.Windows.Forms.Label
    Friend WithEvents Letter11 As System.Windows.Forms.Label
    Friend WithEvents Letter12 As System.Windows.Forms.Label
    Friend WithEvents Line1 As Hangman_Major.TransparentControl
    Friend WithEvents Line2 As Hangman_Major.TransparentControl
    Friend WithEvents Line3 As Hangman_Major.TransparentControl
    Friend WithEvents Line4 As Hangman_Major.TransparentControl
    Friend WithEvents Line5 As Hangman_Major.TransparentControl
    Friend WithEvents Line6 As Hangman_Major.TransparentControl
    Friend WithEvents Line7 As Hangman_Major.TransparentControl
    Friend WithEvents Line8 As Hangman_Major.TransparentControl
    Friend WithEvents Line9 As Hangman_Major.TransparentControl
    Friend WithEvents Line10 As Hangman_Major.TransparentControl
    Friend WithEvents Line11 As Hangman_Major.TransparentControl
    Friend WithEvents Line12 As Hangman_Major.TransparentControl
    Friend WithEvents WrongGuesses As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PlayButton As System.Windows.Forms.Button
    Friend WithEvents WordList As System.Windows.Forms.ListBox
    Friend WithEvents Restricted As System.Windows.Forms.ListBox

End Class
