Imports Hangman_Major
Imports GameSettingsStore = Hangman_Major.My.MySettings

''' <summary>
''' Each test loads a known table into the stored settings, then checks what Highscore.AddNameScore,
''' a reset or leaving the program leaves there.
''' </summary>
Public Class HighscoreTests
    ''' <summary>
    ''' The game's own default settings object, whose lists the tests change in place.
    ''' </summary>
    Private Shared ReadOnly Store As GameSettingsStore = GameSettingsStore.Default

    ''' <summary>
    ''' Both lists are replaced in place, so names and scores stay paired by index.
    ''' </summary>
    Private Shared Sub Keep(Names() As String, Scores() As String)
        Store.HighscoreNames.Clear()
        Store.HighscoreNames.AddRange(Names)
        Store.HighscoreScores.Clear()
        Store.HighscoreScores.AddRange(Scores)
    End Sub

    Private Shared Function Table() As String
        ' Pairs names and scores by index as "name=score", separated by spaces. Zip stops at the
        ' shorter list.
        Return String.Join(" ", Store.HighscoreNames.Cast(Of String).Zip(Store.HighscoreScores.Cast(Of String), Function(n, s) n & "=" & s))
    End Function

    ''' <summary>
    ''' Sets the player's name on the name screen and the score on the game screen.
    ''' </summary>
    Private Shared Sub Play(Name As String, Score As String)
        Forms.GameName.NameText.Text = Name
        Forms.Game.ScoreNumber.Text = Score
    End Sub

    Private Shared ReadOnly Names() As String = {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J"}

    <Fact>
    Sub NewEntryTakesItsRankAndTheLowestOfElevenIsDropped()
        Keep(Names, {"1", "9", "2", "8", "3", "7", "4", "6", "5", "0"})
        Play("Sam", "5")
        Forms.Highscore.AddNameScore()
        ' The eleven entries sort from high to low. Sam's 5 goes after the stored I=5, and J=0,
        ' now eleventh, is dropped.
        Assert.Equal("B=9 D=8 F=7 H=6 I=5 Sam=5 G=4 E=3 C=2 A=1", Table())
        Assert.Equal("B", Forms.Highscore.RichTextBox1.Lines(0))
        Assert.Equal("A", Forms.Highscore.RichTextBox1.Lines(18))
        Assert.Equal("1", Forms.Highscore.RichTextBox2.Lines(18))
    End Sub

    <Fact>
    Sub StoredScoreThatIsNoNumberRanksAsZero()
        Keep(Names, {"9", "8", "x", "7", "6", "5", "4", "3", "2", "-1"})
        Play("Sam", "-2")
        Forms.Highscore.AddNameScore()
        ' "x" ranks as 0, between 2 and -1, and is stored back as 0. Sam's -2 is eleventh and
        ' dropped.
        Assert.Equal("A=9 B=8 D=7 E=6 F=5 G=4 H=3 I=2 C=0 J=-1", Table())
    End Sub

    <Fact>
    Sub ShortStoredListIsFilledUpToTen()
        Keep({"A", "B", "C"}, {"3", "1", "2"})
        Play("Sam", "5")
        Forms.Highscore.AddNameScore()
        ' Sam's 5 goes first, the three stored entries follow, and the table is filled to ten with
        ' the names E to J at -99999.
        Assert.Equal("Sam=5 A=3 C=2 B=1 E=-99999 F=-99999 G=-99999 H=-99999 I=-99999 J=-99999", Table())
    End Sub

    <Theory>
    <InlineData("", "5")>
    <InlineData("Sam", "0")>
    Sub EmptyNameOrZeroScoreStoresNothingThatStays(Name As String, Score As String)
        ' The lowest score here is -5, below both 5 and 0, so any stored entry would show in the
        ' table.
        Keep(Names, {"9", "8", "7", "6", "5", "4", "3", "2", "1", "-5"})
        Dim Before = Table()
        Play(Name, Score)
        Forms.Highscore.AddNameScore()
        Assert.Equal(Before, Table())
    End Sub

    <Fact>
    Sub ResetCountsDownThenRestoresTheDefaults()
        Keep(Names, {"9", "8", "7", "6", "5", "4", "3", "2", "1", "0"})
        Play("Sam", "4")
        Forms.GameMenu.Show()
        Forms.GameMenu.SettingButton.PerformClick()
        Dim Countdown As New List(Of String)
        For i = 1 To 2
            Forms.GameSettings.ResetButton.PerformClick()
            Countdown.Add(Forms.GameSettings.ResetLabel.Text)
        Next
        ' The first two reset clicks only count down, and the table is untouched.
        Assert.Equal({"In 2", "In 1"}, Countdown)
        Assert.StartsWith("A=9", Table())

        Forms.GameSettings.ResetButton.PerformClick()
        ' The third click restores the default table.
        Assert.Equal("Scooby=10 Gandalf the Grey=7 Sherlock Holmes=5 Harry Potter=5 James Bradley=2 William Hearst=1 Spiderman=-1 Spongebob Squarepants=-2 Ursula Leguin=-3 Hulk=-5", Table())
        Assert.Equal("", Forms.GameName.NameText.Text)
        Assert.Equal("0", Forms.Game.ScoreNumber.Text)
        Assert.True(Forms.GameName.Visible)
        ' The reset also clears the name and the score and returns to the name screen.
        Assert.False(Forms.GameSettings.Visible)

        Forms.GameMenu.Show()
        Forms.GameMenu.SettingButton.PerformClick()
        ' Reopening the settings screen starts the countdown again at "In 3".
        Assert.Equal("In 3", Forms.GameSettings.ResetLabel.Text)
    End Sub

    <Theory>
    <InlineData("Exit button")>
    <InlineData("Settings window closed")>
    <InlineData("Highscore window closed")>
    Sub LeavingStoresThePlayerOnceWithEveryScreenOpen(Way As String)
        Keep(Names, {"9", "8", "7", "6", "5", "4", "3", "2", "1", "0"})
        Play("Sam", "4")
        Forms.Game.Show()
        Forms.Highscore.Show()
        Forms.GameSettings.Show()
        Forms.GameMenu.Show()
        ' EndProgram clears Initialize.Exiting, so the later tests can end the program again.
        EndProgram(Sub()
                       If Way = "Exit button" Then
                           Forms.GameMenu.ExitButton.PerformClick()
                       ElseIf Way = "Settings window closed" Then
                           Forms.GameSettings.Close()
                       Else
                           Forms.Highscore.Close()
                       End If
                   End Sub)
        ' Sam is added exactly once, after F=4, even though every screen is open when the program
        ' ends.
        Assert.Equal("A=9 B=8 C=7 D=6 E=5 F=4 Sam=4 G=3 H=2 I=1", Table())
    End Sub
End Class
