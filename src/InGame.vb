''' <summary>
''' Processes wrong-letter guesses in a hangman round and drives the round to a win or a loss.
''' WrongLetterGuessed reads the typed letter from Game's text box. It rejects the letter if it
''' appears in the Restricted list or is already in WrongGuesses; otherwise it appends the letter
''' and increments WrongTries. ChangeCostumeWhenLosing then sets the hangman image for the new
''' count, copying it to one or two extra images depending on the difficulty radio, and after six
''' misses it reveals the word and reports a loss. WrongTries and InvalidLetter persist across
''' calls, and CheckForWinning reports a win once WordList is empty.
''' </summary>
Module InGame

    ''' <summary>
    ''' Set by CheckForRestriction and cleared again by WrongLetterGuessed, so a rejected letter
    ''' affects only the guess that triggered it.
    ''' </summary>
    Dim InvalidLetter As Boolean = False

    Dim GameState As String
    Dim WrongGuessesText As String
    ''' <summary>
    ''' Counts accepted misses across calls and picks both the separator and the image stage; Reset
    ''' must zero it between games or the count carries over.
    ''' </summary>
    Dim WrongTries As Integer

    Sub Reset()

        WrongTries = 0

    End Sub

    Sub DisableDifficulty()

        ' ChangeCostumeWhenLosing reads these radios' Checked state on every miss, so toggling
        ' them mid-round would change which images get updated.
        GameSettings.EasyRadio.Enabled = False
        GameSettings.HardRadio.Enabled = False
        GameSettings.ChallengeRadio.Enabled = False

    End Sub

    Sub EnableDifficulty()

        GameSettings.EasyRadio.Enabled = True
        GameSettings.HardRadio.Enabled = True
        GameSettings.ChallengeRadio.Enabled = True

    End Sub

    Sub CheckForWinning()

        ' A win is declared only when WordList has no items; the state is passed to FinishGame
        ' before ResetGame runs.
        If Game.WordList.Items.Count = 0 Then
            GameState = "Win"
            FinishGame.GameState(GameState)
            Initialize.ResetGame()
        End If

    End Sub

    Sub WrongLetterGuessed()

        WrongGuessesText = Game.TextBox1.Text

        ' Must run before the branch below, because it is what sets InvalidLetter.
        CheckForRestriction()

        If InvalidLetter = True Then
            InvalidLetter = False
        ElseIf Game.WrongGuesses.Text.Contains(WrongGuessesText) Then
            MessageBox.Show("Letter guessed already!", "Error!")
        Else
            ' The separator depends on the count before this miss: none for the first, four spaces
            ' for the sixth, one otherwise. For example, misses A then B give "A B".
            If WrongTries = 0 Then

                Game.WrongGuesses.Text = Game.WrongGuesses.Text + WrongGuessesText

            ElseIf WrongTries = 5 Then

                Game.WrongGuesses.Text = Game.WrongGuesses.Text + "    " + WrongGuessesText

            Else

                Game.WrongGuesses.Text = Game.WrongGuesses.Text + " " + WrongGuessesText

            End If
            WrongTries = WrongTries + 1
            ' Receives the incremented count, so the first miss arrives as 1 and shows Man_2.
            ChangeCostumeWhenLosing(WrongTries)
        End If

    End Sub

    Sub CheckForRestriction()

        ' The loop does not stop at a match, so duplicate entries in Restricted show the message
        ' once per duplicate.
        For i As Integer = 0 To Game.Restricted.Items.Count - 1
            If Game.Restricted.Items(i) = WrongGuessesText Then
                MessageBox.Show("Invalid letter!", "Error!")
                InvalidLetter = True
            End If
        Next

    End Sub

    Sub ChangeCostumeWhenLosing(ByVal trys As Integer)

        ' Stays 1 if no radio is checked, so only the main image updates.
        Dim Level As Integer = 1

        If GameSettings.EasyRadio.Checked = True Then
            Level = 1
        ElseIf GameSettings.HardRadio.Checked = True Then
            Level = 2
        ElseIf GameSettings.ChallengeRadio.Checked = True Then
            Level = 3
        End If

        ' Count n shows Man_(n+1); Hard also updates the second image, and Challenge updates the
        ' second and third.
        If trys = 1 Then
            Game.HangmanImage.BackgroundImage = My.Resources.Man_2
            If Level = 2 Then
                Game.Hangman2Image.BackgroundImage = My.Resources.Man_2
            End If
            If Level = 3 Then
                Game.Hangman2Image.BackgroundImage = My.Resources.Man_2
                Game.Hangman3Image.BackgroundImage = My.Resources.Man_2
            End If
        ElseIf trys = 2 Then
            Game.HangmanImage.BackgroundImage = My.Resources.Man_3
            If Level = 2 Then
                Game.Hangman2Image.BackgroundImage = My.Resources.Man_3
            End If
            If Level = 3 Then
                Game.Hangman2Image.BackgroundImage = My.Resources.Man_3
                Game.Hangman3Image.BackgroundImage = My.Resources.Man_3
            End If
        ElseIf trys = 3 Then
            Game.HangmanImage.BackgroundImage = My.Resources.Man_4
            If Level = 2 Then
                Game.Hangman2Image.BackgroundImage = My.Resources.Man_4
            End If
            If Level = 3 Then
                Game.Hangman2Image.BackgroundImage = My.Resources.Man_4
                Game.Hangman3Image.BackgroundImage = My.Resources.Man_4
            End If
        ElseIf trys = 4 Then
            Game.HangmanImage.BackgroundImage = My.Resources.Man_5
            If Level = 2 Then
                Game.Hangman2Image.BackgroundImage = My.Resources.Man_5
            End If
            If Level = 3 Then
                Game.Hangman2Image.BackgroundImage = My.Resources.Man_5
                Game.Hangman3Image.BackgroundImage = My.Resources.Man_5
            End If
        ElseIf trys = 5 Then
            Game.HangmanImage.BackgroundImage = My.Resources.Man_6
            If Level = 2 Then
                Game.Hangman2Image.BackgroundImage = My.Resources.Man_6
            End If
            If Level = 3 Then
                Game.Hangman2Image.BackgroundImage = My.Resources.Man_6
                Game.Hangman3Image.BackgroundImage = My.Resources.Man_6
            End If
        ElseIf trys = 6 Then
            Game.HangmanImage.BackgroundImage = My.Resources.Man_7
            If Level = 2 Then
                Game.Hangman2Image.BackgroundImage = My.Resources.Man_7
            End If
            If Level = 3 Then
                Game.Hangman2Image.BackgroundImage = My.Resources.Man_7
                Game.Hangman3Image.BackgroundImage = My.Resources.Man_7
            End If
            ' At six misses the input is cleared but the round continues; the loss branch runs
            ' only when the count reaches seven.
            Game.TextBox1.Clear()
        Else
            ' Any count outside 1–6 reveals the word by copying Char1..Char12 into the labels; an
            ' exception stops the remaining copies and is swallowed, so the loss is still
            ' reported.
            Try
                Game.Letter1.Text = Game.Char1
                Game.Letter2.Text = Game.Char2
                Game.Letter3.Text = Game.Char3
                Game.Letter4.Text = Game.Char4
                Game.Letter5.Text = Game.Char5
                Game.Letter6.Text = Game.Char6
                Game.Letter7.Text = Game.Char7
                Game.Letter8.Text = Game.Char8
                Game.Letter9.Text = Game.Char9
                Game.Letter10.Text = Game.Char10
                Game.Letter11.Text = Game.Char11
                Game.Letter12.Text = Game.Char12
            Catch ex As Exception

            End Try

            GameState = "Loss"
            FinishGame.GameState(GameState)
            Initialize.ResetGame()
        End If

    End Sub

End Module
