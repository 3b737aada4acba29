''' <summary>
''' Runs the settings screen: navigation back to the menu, hover highlighting, a three-click reset
''' of the stored highscores, and difficulty selection. Every highlight handler follows one pattern:
''' Crimson on MouseEnter and MouseHover, Snow on MouseLeave. The close handler shares the
''' Initialize.Exiting flag with the rest of the program, so the final save and exit run only once.
''' The reset rebuilds My.Settings.HighscoreNames and HighscoreScores as parallel lists, then sends
''' the player to GameName. Each difficulty radio passes its own level, 1 to 3, to
''' HangmanProfiles.GenerateProfiles.
''' </summary>
Public Class GameSettings
    Private Sub MenuButton_Click(sender As Object, e As EventArgs) Handles MenuButton.Click
        Me.Hide()
        GameMenu.Show()
        ' The menu's cursor is rebuilt from the nt_normal resource handle each time the player
        ' returns.
        GameMenu.Cursor = New Cursor(My.Resources.nt_normal.Handle)
    End Sub
    Private Sub MenuButton_MouseEnter(sender As Object, e As EventArgs) Handles MenuButton.MouseEnter
        MenuButton.ForeColor = Color.Crimson
    End Sub
    ''' <summary>
    ''' MouseHover fires only after the pointer rests, when MouseEnter has already set the colour,
    ''' so this repeats the same value.
    ''' </summary>
    Private Sub MenuButton_MouseHover(sender As Object, e As EventArgs) Handles MenuButton.MouseHover
        MenuButton.ForeColor = Color.Crimson
    End Sub
    Private Sub MenuButton_MouseLeave(sender As Object, e As EventArgs) Handles MenuButton.MouseLeave
        MenuButton.ForeColor = Color.Snow
    End Sub
    Private Sub GameSettings_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The check and the set happen before any saving, so reaching this handler again while the
        ' application exits returns at once. Without it, AddNameScore and Application.Exit would
        ' run a second time.
        If Initialize.Exiting Then Return Else Initialize.Exiting = True
        Highscore.AddNameScore()
        Application.Exit()
    End Sub
    Private Sub ResetButton_Click(sender As Object, e As EventArgs) Handles ResetButton.Click
        ' ResetLabel is a countdown. Each click moves "In 3" to "In 2" and then to "In 1", and
        ' only the click made at "In 1" resets. If the label holds any other text, the click does
        ' nothing.
        If ResetLabel.Text = "In 3" Then
            ResetLabel.Text = "In 2"
        ElseIf ResetLabel.Text = "In 2" Then
            ResetLabel.Text = "In 1"
        ElseIf ResetLabel.Text = "In 1" Then
            ' Both lists are cleared before refilling, so the result is always exactly ten entries
            ' each. The lists are not appended to the old contents.
            My.Settings.HighscoreScores.Clear()
            My.Settings.HighscoreNames.Clear()
            My.Settings.HighscoreNames.Add("William Hearst")
            My.Settings.HighscoreNames.Add("James Bradley")
            My.Settings.HighscoreNames.Add("Ursula Leguin")
            My.Settings.HighscoreNames.Add("Hulk")
            My.Settings.HighscoreNames.Add("Spiderman")
            My.Settings.HighscoreNames.Add("Spongebob Squarepants")
            My.Settings.HighscoreNames.Add("Sherlock Holmes")
            My.Settings.HighscoreNames.Add("Gandalf the Grey")
            My.Settings.HighscoreNames.Add("Harry Potter")
            My.Settings.HighscoreNames.Add("Scooby")
            ' Scores are stored as strings and pair with names by index, so the first name gets
            ' "1" and the tenth gets "10". Adding, removing or reordering an entry in one list
            ' shifts every pairing after it.
            My.Settings.HighscoreScores.Add("1")
            My.Settings.HighscoreScores.Add("2")
            My.Settings.HighscoreScores.Add("-3")
            My.Settings.HighscoreScores.Add("-5")
            My.Settings.HighscoreScores.Add("-1")
            My.Settings.HighscoreScores.Add("-2")
            My.Settings.HighscoreScores.Add("5")
            My.Settings.HighscoreScores.Add("7")
            My.Settings.HighscoreScores.Add("5")
            My.Settings.HighscoreScores.Add("10")
            ' The name box, score and wrong-guess display are cleared so the next game starts from
            ' the reset state.
            GameName.NameText.Text = ""
            Game.ScoreNumber.Text = 0
            Game.WrongGuesses.Text = ":"
            Highscore.AddNameScore()
            Me.Hide()
            GameName.Show()
        End If
    End Sub
    Private Sub ResetButton_MouseEnter(sender As Object, e As EventArgs) Handles ResetButton.MouseEnter
        ResetButton.ForeColor = Color.Crimson
    End Sub
    Private Sub ResetButton_MouseHover(sender As Object, e As EventArgs) Handles ResetButton.MouseHover
        ResetButton.ForeColor = Color.Crimson
    End Sub
    Private Sub ResetButton_MouseLeave(sender As Object, e As EventArgs) Handles ResetButton.MouseLeave
        ResetButton.ForeColor = Color.Snow
    End Sub
    Private Sub SoundCheckBox_MouseEnter(sender As Object, e As EventArgs) Handles SoundCheckBox.MouseEnter
        SoundCheckBox.ForeColor = Color.Crimson
    End Sub
    Private Sub SoundCheckBox_MouseHover(sender As Object, e As EventArgs) Handles SoundCheckBox.MouseHover
        SoundCheckBox.ForeColor = Color.Crimson
    End Sub
    Private Sub SoundCheckBox_MouseLeave(sender As Object, e As EventArgs) Handles SoundCheckBox.MouseLeave
        SoundCheckBox.ForeColor = Color.Snow
    End Sub
    Private Sub EasyRadio_MouseEnter(sender As Object, e As EventArgs) Handles EasyRadio.MouseEnter
        EasyRadio.ForeColor = Color.Crimson
    End Sub
    Private Sub EasyRadio_MouseHover(sender As Object, e As EventArgs) Handles EasyRadio.MouseHover
        EasyRadio.ForeColor = Color.Crimson
    End Sub
    Private Sub EasyRadio_MouseLeave(sender As Object, e As EventArgs) Handles EasyRadio.MouseLeave
        EasyRadio.ForeColor = Color.Snow
    End Sub
    Private Sub HardRadio_MouseEnter(sender As Object, e As EventArgs) Handles HardRadio.MouseEnter
        HardRadio.ForeColor = Color.Crimson
    End Sub
    Private Sub HardRadio_MouseHover(sender As Object, e As EventArgs) Handles HardRadio.MouseHover
        HardRadio.ForeColor = Color.Crimson
    End Sub
    Private Sub HardRadio_MouseLeave(sender As Object, e As EventArgs) Handles HardRadio.MouseLeave
        HardRadio.ForeColor = Color.Snow
    End Sub
    Private Sub ChallengeRadio_MouseEnter(sender As Object, e As EventArgs) Handles ChallengeRadio.MouseEnter
        ChallengeRadio.ForeColor = Color.Crimson
    End Sub
    Private Sub ChallengeRadio_MouseHover(sender As Object, e As EventArgs) Handles ChallengeRadio.MouseHover
        ChallengeRadio.ForeColor = Color.Crimson
    End Sub
    Private Sub ChallengeRadio_MouseLeave(sender As Object, e As EventArgs) Handles ChallengeRadio.MouseLeave
        ChallengeRadio.ForeColor = Color.Snow
    End Sub
    ''' <summary>
    ''' CheckedChanged is raised on the button being unchecked as well as the one being checked.
    ''' Switching difficulty therefore calls GenerateProfiles twice, once with each button's level.
    ''' </summary>
    Private Sub EasyRadio_CheckedChanged(sender As Object, e As EventArgs) Handles EasyRadio.CheckedChanged
        HangmanProfiles.GenerateProfiles(1)
    End Sub
    Private Sub HardRadio_CheckedChanged(sender As Object, e As EventArgs) Handles HardRadio.CheckedChanged
        HangmanProfiles.GenerateProfiles(2)
    End Sub
    Private Sub ChallengeRadio_CheckedChanged(sender As Object, e As EventArgs) Handles ChallengeRadio.CheckedChanged
        HangmanProfiles.GenerateProfiles(3)
    End Sub
End Class
