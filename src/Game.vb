''' <summary>
''' The game screen. Play picks a word for the difficulty checked on the settings screen, and each
''' letter entered in TextBox1 with Enter is a guess; win and loss go on through InGame.
''' </summary>
Public Class Game
    Public Word As String
    Public Char1, Char2, Char3, Char4, Char5, Char6, Char7, Char8, Char9, Char10, Char11, Char12 As String
    Public GameStarted As Boolean

    Private Sub PlayButton_Click(sender As Object, e As EventArgs) Handles PlayButton.Click
        If GameSettings.HardRadio.Checked Then
            Word = Initialize.GetStatement(My.Resources.lettershard)
        ElseIf GameSettings.ChallengeRadio.Checked Then
            Word = Initialize.GetStatement(My.Resources.letterschallenge)
        Else
            Word = Initialize.GetStatement(My.Resources.letterseasy)
        End If
        Initialize.ClearChar()
        Initialize.AssignLetters(Word.Length)
        Initialize.ShowLength(Word.Length)
        ' One figure on Local Court, two on State Court, three on Supreme Court.
        HangmanImage.BackgroundImage = My.Resources.Man_1
        Hangman2Image.BackgroundImage = My.Resources.Man_1
        Hangman3Image.BackgroundImage = My.Resources.Man_1
        HangmanImage.Visible = True
        Hangman2Image.Visible = GameSettings.HardRadio.Checked Or GameSettings.ChallengeRadio.Checked
        Hangman3Image.Visible = GameSettings.ChallengeRadio.Checked
        BackgroundImage = My.Resources.GameBackground_1
        TrialInfoTitle.Visible = False
        TrialInfo.Visible = False
        PlayButton.Visible = False
        InGame.DisableDifficulty()
        GameStarted = True
        TextBox1.Focus()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter And GameStarted Then
            e.SuppressKeyPress = True
            If WordList.Items.Contains(TextBox1.Text) Then
                ' Every slot holding the letter shows it, and every copy leaves the list.
                Dim Letters() As Label = {Letter1, Letter2, Letter3, Letter4, Letter5, Letter6, Letter7, Letter8, Letter9, Letter10, Letter11, Letter12}
                Dim Chars() As String = {Char1, Char2, Char3, Char4, Char5, Char6, Char7, Char8, Char9, Char10, Char11, Char12}
                For i = 0 To 11
                    If Chars(i) = TextBox1.Text Then Letters(i).Text = Chars(i)
                Next
                Do While WordList.Items.Contains(TextBox1.Text)
                    WordList.Items.Remove(TextBox1.Text)
                Loop
                InGame.CheckForWinning()
            Else
                InGame.WrongLetterGuessed()
            End If
            TextBox1.Clear()
        End If
    End Sub

    Private Sub MenuButton_Click(sender As Object, e As EventArgs) Handles MenuButton.Click
        Me.Hide()
        GameMenu.Show()
        GameMenu.Cursor = New Cursor(My.Resources.nt_normal.Handle)
    End Sub

    Private Sub Game_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Initialize.Exiting Then Return Else Initialize.Exiting = True
        Highscore.AddNameScore()
        Application.Exit()
    End Sub
End Class
