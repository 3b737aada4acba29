''' <summary>
''' Name entry screen. Go or Enter passes the name on and opens the main menu.
''' </summary>
Public Class GameName
    ' Made once: the screen's load, typing and mouse moves over the name box reuse this cursor,
    ' and the icon is kept so that the handle the cursor draws from stays valid.
    Dim NormalIcon As Icon = My.Resources.nt_normal
    Dim NormalCursor As New Cursor(NormalIcon.Handle)
    Private Sub GoButton_Click(sender As Object, e As EventArgs) Handles GoButton.Click
        Me.Hide()
        GameMenu.Show()
        Initialize.Name(NameText.Text)
        GameMenu.Cursor = New Cursor(My.Resources.nt_normal.Handle)
    End Sub

    Private Sub GoButton_MouseEnter(sender As Object, e As EventArgs) Handles GoButton.MouseEnter
        GoButton.ForeColor = Color.Snow
    End Sub

    Private Sub GoButton_MouseHover(sender As Object, e As EventArgs) Handles GoButton.MouseHover
        GoButton.ForeColor = Color.Snow
    End Sub

    Private Sub GoButton_MouseLeave(sender As Object, e As EventArgs) Handles GoButton.MouseLeave
        GoButton.ForeColor = Color.Gold
    End Sub

    ''' <summary>
    ''' This form-level handler sees Enter only because KeyPreview is True in the designer.
    ''' </summary>
    Private Sub GameName_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            GoButton.PerformClick()
        End If
    End Sub

    Private Sub GameName_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GameSettings.AxWindowsMediaPlayer1.BeginInit()
        ' Loop mode is set on the player in the settings form, so the music keeps playing across
        ' screens.
        GameSettings.AxWindowsMediaPlayer1.settings.setMode("loop", True)
        Me.Cursor = NormalCursor
        ' The integer 0 is converted to the text "0".
        Game.ScoreNumber.Text = 0
        Highscore.AddNameScore()
    End Sub

    ''' <summary>
    ''' After a reset the other screens are only hidden and would keep the program running, so
    ''' closing this screen ends it, as closing any other screen does.
    ''' </summary>
    Private Sub GameName_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Initialize.Exiting Then Return Else Initialize.Exiting = True
        Application.Exit()
    End Sub

    Private Sub NameText_TextChanged(sender As Object, e As EventArgs) Handles NameText.TextChanged
        Me.Cursor = NormalCursor
        ' At 31 characters the whole name is cleared, not trimmed. Clearing it raises TextChanged
        ' again with length 0, which passes the check.
        If NameText.Text.Length > 30 Then
            MessageBox.Show("Too many characters!", "Error!")
            NameText.Text = ""
        End If
    End Sub

    Private Sub NameText_MouseEnter(sender As Object, e As EventArgs) Handles NameText.MouseEnter
        Me.Cursor = NormalCursor
    End Sub

    Private Sub NameText_MouseHover(sender As Object, e As EventArgs) Handles NameText.MouseHover
        Me.Cursor = NormalCursor
    End Sub

End Class
