''' <summary>
''' Runs the main menu screen, which hides itself and shows the game, settings or high-score screen,
''' giving each a cursor made from the nt_normal icon. The mouse handlers colour each button's text
''' Snow while the pointer is over it and Black once it leaves. Leaving through the Exit button or
''' the window's close box sets the shared Initialize.Exiting flag, saves the score through
''' Highscore.AddNameScore and ends the application. The flag is set before Application.Exit, so
''' this screen's closing handler returns early when it runs during shutdown.
''' </summary>
Public Class GameMenu
    Private Sub PlayButton_Click(sender As Object, e As EventArgs) Handles PlayButton.Click
        Me.Hide()
        Game.Show()
        ' Focus is given after Show, so the text box on the now visible game screen takes typing
        ' at once.
        Game.TextBox1.Focus()
        Game.Cursor = New Cursor(My.Resources.nt_normal.Handle)
    End Sub
    Private Sub PlayButton_MouseEnter(sender As Object, e As EventArgs) Handles PlayButton.MouseEnter
        PlayButton.ForeColor = Color.Snow
    End Sub
    Private Sub PlayButton_MouseHover(sender As Object, e As EventArgs) Handles PlayButton.MouseHover
        PlayButton.ForeColor = Color.Snow
    End Sub
    Private Sub PlayButton_MouseLeave(sender As Object, e As EventArgs) Handles PlayButton.MouseLeave
        PlayButton.ForeColor = Color.Black
    End Sub

    Private Sub ExitButton_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        ' Set first, because Application.Exit closes this form and raises GameMenu_Closing, which
        ' would otherwise save the score a second time.
        Initialize.Exiting = True
        Highscore.AddNameScore()
        Application.Exit()
    End Sub
    Private Sub ExitButton_MouseEnter(sender As Object, e As EventArgs) Handles ExitButton.MouseEnter
        ExitButton.ForeColor = Color.Snow
    End Sub
    Private Sub ExitButton_MouseHover(sender As Object, e As EventArgs) Handles ExitButton.MouseHover
        ExitButton.ForeColor = Color.Snow
    End Sub
    Private Sub ExitButton_MouseLeave(sender As Object, e As EventArgs) Handles ExitButton.MouseLeave
        ExitButton.ForeColor = Color.Black
    End Sub

    Private Sub GameMenu_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' When the Exit button has already set the flag, this returns and saves nothing, so each
        ' way out saves the score exactly once.
        If Initialize.Exiting Then Return Else Initialize.Exiting = True
        Highscore.AddNameScore()
        Application.Exit()
    End Sub

    Private Sub SettingButton_Click(sender As Object, e As EventArgs) Handles SettingButton.Click
        ' Written on every visit, because the settings screen's Load event fires only the first
        ' time it is shown.
        GameSettings.ResetLabel.Text = "In 3"
        Me.Hide()
        GameSettings.Show()
        GameSettings.Cursor = New Cursor(My.Resources.nt_normal.Handle)
    End Sub
    Private Sub SettingButton_MouseEnter(sender As Object, e As EventArgs) Handles SettingButton.MouseEnter
        SettingButton.ForeColor = Color.Snow
    End Sub
    Private Sub SettingButton_MouseHover(sender As Object, e As EventArgs) Handles SettingButton.MouseHover
        SettingButton.ForeColor = Color.Snow
    End Sub
    Private Sub SettingButton_MouseLeave(sender As Object, e As EventArgs) Handles SettingButton.MouseLeave
        SettingButton.ForeColor = Color.Black
    End Sub

    Private Sub HighScoreButton_Click(sender As Object, e As EventArgs) Handles HighScoreButton.Click
        Me.Hide()
        Highscore.Show()
        Highscore.Cursor = New Cursor(My.Resources.nt_normal.Handle)
    End Sub
    Private Sub HighScoreButton_MouseEnter(sender As Object, e As EventArgs) Handles HighScoreButton.MouseEnter
        HighScoreButton.ForeColor = Color.Snow
    End Sub
    Private Sub HighScoreButton_MouseHover(sender As Object, e As EventArgs) Handles HighScoreButton.MouseHover
        HighScoreButton.ForeColor = Color.Snow
    End Sub
    Private Sub HighScoreButton_MouseLeave(sender As Object, e As EventArgs) Handles HighScoreButton.MouseLeave
        HighScoreButton.ForeColor = Color.Black
    End Sub

    Private Sub GameMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Cursor = New Cursor(My.Resources.nt_normal.Handle)
    End Sub

    Private Sub GameMenu_Click(sender As Object, e As EventArgs) Handles MyBase.Click

    End Sub
End Class
