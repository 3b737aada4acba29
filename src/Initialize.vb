Imports System.IO

''' <summary>
''' Every member works on the default form instances Game, GameMenu and GameSettings, so changes
''' land on those default copies of the forms.
''' </summary>
Module Initialize
    'The following module is used to load text in, show name in game, and initialize profiles.
    Public Exiting As Boolean 'Set once the program starts to end, so the scores are stored and Exit is called once.

    Public Sub Name(ByVal PlayerName As String) ' Alligns players name on label. 
        ' The same name is written to both forms so each shows it without reading it from the
        ' other.
        Game.NameLabel.Text = PlayerName
        GameMenu.NameLabel.Text = PlayerName
    End Sub
    ''' <summary>
    ''' Returns one randomly chosen line from the multi-line text in Statements. No return type
    ''' is declared, so the line comes back typed as Object.
    ''' </summary>
    Public Function GetStatement(ByVal Statements As String) 'Where is load word from the text.
        Dim strText As String = "This is an error" 'Sets Error String.
        Dim TotalStatements As Integer 'Sets total of statement amount.
        Dim SelectedStatement As Integer 'The selected statement.
        Dim FreeIndex As Integer 'Next index that comes from the selected statement.
        ' Passing Nothing makes the StringReader constructor throw, so the caller must supply
        ' text, though it may be empty.
        Dim strLib As New StringReader(Statements) 'Read text.
        ' A second reader over the same text is needed because the counting pass uses up the first
        ' one, and a StringReader cannot be rewound.
        Dim strLib2 As New StringReader(Statements) 'Read text again.
        TotalStatements = 0 'Set to zero.
        FreeIndex = 0 'Set to zero.
        ' Each ReadLine call counts one line, blank lines included. A final line break with
        ' nothing after it does not add an extra empty line, because Peek already returns -1
        ' there.
        Do Until strLib.Peek = -1 'Will keep going until end.
            strLib.ReadLine() 'Reads the line in strLib.
            TotalStatements = TotalStatements + 1 'For every read line add +1 to the count.
        Loop 'End loop.
        strLib.Dispose() 'Cleans up the reader.
        strLib.Close() 'Close the reader.

        ' Randomize reseeds from the system timer on every call, so each pick starts a fresh
        ' sequence.
        Randomize() 'Seeds the random number generator.
        ' Rnd() gives a value from 0 up to but not including 1, and Int drops the fraction, so
        ' each whole number from 1 to TotalStatements is equally likely. With 4 lines, Rnd() =
        ' 0.9 gives Int(3.6) + 1 = 4.
        SelectedStatement = Int(Rnd() * TotalStatements) + 1 'Picks random and alots id to that variable SelectedStatement. Total statements is +1 to count every index.

        ' Only with no lines at all does the pick (1) land past the last line; pulling it back
        ' makes it 0.
        If SelectedStatement > TotalStatements Then SelectedStatement -= 1 'If the total value of SelectedStatements is greater than total statements minus 1. Then fix it to minus 1. 
        ' SelectedStatement is 1-based, so the loop reads that many lines and strText keeps the
        ' last one read. When it is 0 the loop never runs and the "This is an error" text is
        ' returned.
        Do Until FreeIndex = SelectedStatement 'Until the FreeIndex has the same value as the SelectedStatement...
            strText = strLib2.ReadLine() 'Read selected line and add to string so it can be returned. 
            FreeIndex += 1 'Add +1 to every line read till FreeIndex and SelectedStatement match, so it stops at one place in the text.
        Loop
        Return strText 'Return the selected line.
    End Function
    ''' <summary>
    ''' The twelve slots here, in ClearChar and in HideCharacterLength match the twelve letter
    ''' positions on the Game form, which is why AssignLetters and ShowLength stop at 12.
    ''' </summary>
    Public Sub ClearLetters() 'Clears the letters so when new round starts the old letters aren't their.
        Game.Letter1.Text = ""
        Game.Letter2.Text = ""
        Game.Letter3.Text = ""
        Game.Letter4.Text = ""
        Game.Letter5.Text = ""
        Game.Letter6.Text = ""
        Game.Letter7.Text = ""
        Game.Letter8.Text = ""
        Game.Letter9.Text = ""
        Game.Letter10.Text = ""
        Game.Letter11.Text = ""
        Game.Letter12.Text = ""
    End Sub
    ''' <summary>
    ''' ResetGame does not call this, so slots above the next word's length keep the previous word's
    ''' letters until this runs.
    ''' </summary>
    Public Sub ClearChar() 'Clears the character variables so when new round starts the character variables do not show on character length.
        Game.Char1 = ""
        Game.Char2 = ""
        Game.Char3 = ""
        Game.Char4 = ""
        Game.Char5 = ""
        Game.Char6 = ""
        Game.Char7 = ""
        Game.Char8 = ""
        Game.Char9 = ""
        Game.Char10 = ""
        Game.Char11 = ""
        Game.Char12 = ""
    End Sub
    Public Sub HideCharacterLength() 'Hides character length lines until it needs to show the amount that are needed.
        Game.Line1.Visible = False
        Game.Line2.Visible = False
        Game.Line3.Visible = False
        Game.Line4.Visible = False
        Game.Line5.Visible = False
        Game.Line6.Visible = False
        Game.Line7.Visible = False
        Game.Line8.Visible = False
        Game.Line9.Visible = False
        Game.Line10.Visible = False
        Game.Line11.Visible = False
        Game.Line12.Visible = False
    End Sub
    ''' <summary>
    ''' Values outside 1 to 12 leave every line hidden, since the reset below runs first and no
    ''' branch matches. Lines are always shown as a run starting from Line1.
    ''' </summary>
    Public Sub ShowLength(ByVal VisibleLines As Integer) 'Shows count of VisibleLines depending on what word length is chosen.
        HideCharacterLength() 'First time every round comes to this subroutine, the Character length hides all lines so the resets dont effect which lines are shown.
        If VisibleLines = 1 Then 'Compares VisibleLines' count and if it is equal to one...
            Game.Line1.Visible = True 'then show first line.
        ElseIf VisibleLines = 2 Then 'If equal to 2 show lines 1-2.
            Game.Line1.Visible = True
            Game.Line2.Visible = True
        ElseIf VisibleLines = 3 Then 'If equal to 3 show lines 1-3.
            Game.Line1.Visible = True
            Game.Line2.Visible = True
            Game.Line3.Visible = True
        ElseIf VisibleLines = 4 Then 'If equal to 4 show lines 1-4.
            Game.Line1.Visible = True
            Game.Line2.Visible = True
            Game.Line3.Visible = True
            Game.Line4.Visible = True
        ElseIf VisibleLines = 5 Then 'If equal to 5 show lines 1-5.
            Game.Line1.Visible = True
            Game.Line2.Visible = True
            Game.Line3.Visible = True
            Game.Line4.Visible = True
            Game.Line5.Visible = True
        ElseIf VisibleLines = 6 Then 'If equal to 6 show lines 1-6.
            Game.Line1.Visible = True
            Game.Line2.Visible = True
            Game.Line3.Visible = True
            Game.Line4.Visible = True
            Game.Line5.Visible = True
            Game.Line6.Visible = True
        ElseIf VisibleLines = 7 Then 'If equal to 7 show lines 1-7.
            Game.Line1.Visible = True
            Game.Line2.Visible = True
            Game.Line3.Visible = True
            Game.Line4.Visible = True
            Game.Line5.Visible = True
            Game.Line6.Visible = True
            Game.Line7.Visible = True
        ElseIf VisibleLines = 8 Then 'If equal to 8 show lines 1-8.
            Game.Line1.Visible = True
            Game.Line2.Visible = True
            Game.Line3.Visible = True
            Game.Line4.Visible = True
            Game.Line5.Visible = True
            Game.Line6.Visible = True
            Game.Line7.Visible = True
            Game.Line8.Visible = True
        ElseIf VisibleLines = 9 Then 'If equal to 9 show lines 1-9.
            Game.Line1.Visible = True
            Game.Line2.Visible = True
            Game.Line3.Visible = True
            Game.Line4.Visible = True
            Game.Line5.Visible = True
            Game.Line6.Visible = True
            Game.Line7.Visible = True
            Game.Line8.Visible = True
            Game.Line9.Visible = True
        ElseIf VisibleLines = 10 Then 'If equal to 10 show lines 1-10.
            Game.Line1.Visible = True
            Game.Line2.Visible = True
            Game.Line3.Visible = True
            Game.Line4.Visible = True
            Game.Line5.Visible = True
            Game.Line6.Visible = True
            Game.Line7.Visible = True
            Game.Line8.Visible = True
            Game.Line9.Visible = True
            Game.Line10.Visible = True
        ElseIf VisibleLines = 11 Then 'If equal to 11 show lines 1-11.
            Game.Line1.Visible = True
            Game.Line2.Visible = True
            Game.Line3.Visible = True
            Game.Line4.Visible = True
            Game.Line5.Visible = True
            Game.Line6.Visible = True
            Game.Line7.Visible = True
            Game.Line8.Visible = True
            Game.Line9.Visible = True
            Game.Line10.Visible = True
            Game.Line11.Visible = True
        ElseIf VisibleLines = 12 Then 'If equal to 12 show lines 1-12.
            Game.Line1.Visible = True
            Game.Line2.Visible = True
            Game.Line3.Visible = True
            Game.Line4.Visible = True
            Game.Line5.Visible = True
            Game.Line6.Visible = True
            Game.Line7.Visible = True
            Game.Line8.Visible = True
            Game.Line9.Visible = True
            Game.Line10.Visible = True
            Game.Line11.Visible = True
            Game.Line12.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' WordLength must be from 2 to 12 and no more than the number of characters in Game.Word.
    ''' Other values leave the slots and the list untouched, and a value larger than the word fails
    ''' on the indexing. Slots above WordLength keep whatever they held before; ClearChar empties
    ''' them.
    ''' </summary>
    Public Sub AssignLetters(ByVal WordLength As Integer) 'Assigns letters depending on the length of the Word. The Hangman character length shows the people how many wordspaces are needed.
        ' Character i of Game.Word (0-based) goes into Char(i + 1), upper-cased. The list gets
        ' them in the same order, so list index i matches Char(i + 1).
        If WordLength = 2 Then 'If WordLength = 2 where the Word is has been compared and converted to length. then list, assign, add, show.
            Game.Char1 = Game.Word(0).ToString.ToUpper
            Game.Char2 = Game.Word(1).ToString.ToUpper
            ' Items are appended, not replaced, so WordList must be cleared before each new word
            ' or the last word's letters stay at the front.
            Game.WordList.Items.Add(Game.Char1)
            Game.WordList.Items.Add(Game.Char2)
        ElseIf WordLength = 3 Then 'WordLength = 3.
            Game.Char1 = Game.Word(0).ToString.ToUpper
            Game.Char2 = Game.Word(1).ToString.ToUpper
            Game.Char3 = Game.Word(2).ToString.ToUpper
            Game.WordList.Items.Add(Game.Char1)
            Game.WordList.Items.Add(Game.Char2)
            Game.WordList.Items.Add(Game.Char3)
        ElseIf WordLength = 4 Then 'WordLength = 4.
            Game.Char1 = Game.Word(0).ToString.ToUpper
            Game.Char2 = Game.Word(1).ToString.ToUpper
            Game.Char3 = Game.Word(2).ToString.ToUpper
            Game.Char4 = Game.Word(3).ToString.ToUpper
            Game.WordList.Items.Add(Game.Char1)
            Game.WordList.Items.Add(Game.Char2)
            Game.WordList.Items.Add(Game.Char3)
            Game.WordList.Items.Add(Game.Char4)
        ElseIf WordLength = 5 Then 'WordLength = 5.
            Game.Char1 = Game.Word(0).ToString.ToUpper
            Game.Char2 = Game.Word(1).ToString.ToUpper
            Game.Char3 = Game.Word(2).ToString.ToUpper
            Game.Char4 = Game.Word(3).ToString.ToUpper
            Game.Char5 = Game.Word(4).ToString.ToUpper
            Game.WordList.Items.Add(Game.Char1)
            Game.WordList.Items.Add(Game.Char2)
            Game.WordList.Items.Add(Game.Char3)
            Game.WordList.Items.Add(Game.Char4)
            Game.WordList.Items.Add(Game.Char5)
        ElseIf WordLength = 6 Then 'WorldLength = 6.
            Game.Char1 = Game.Word(0).ToString.ToUpper
            Game.Char2 = Game.Word(1).ToString.ToUpper
            Game.Char3 = Game.Word(2).ToString.ToUpper
            Game.Char4 = Game.Word(3).ToString.ToUpper
            Game.Char5 = Game.Word(4).ToString.ToUpper
            Game.Char6 = Game.Word(5).ToString.ToUpper
            Game.WordList.Items.Add(Game.Char1)
            Game.WordList.Items.Add(Game.Char2)
            Game.WordList.Items.Add(Game.Char3)
            Game.WordList.Items.Add(Game.Char4)
            Game.WordList.Items.Add(Game.Char5)
            Game.WordList.Items.Add(Game.Char6)
        ElseIf WordLength = 7 Then 'WordLength = 7.
            Game.Char1 = Game.Word(0).ToString.ToUpper
            Game.Char2 = Game.Word(1).ToString.ToUpper
            Game.Char3 = Game.Word(2).ToString.ToUpper
            Game.Char4 = Game.Word(3).ToString.ToUpper
            Game.Char5 = Game.Word(4).ToString.ToUpper
            Game.Char6 = Game.Word(5).ToString.ToUpper
            Game.Char7 = Game.Word(6).ToString.ToUpper
            Game.WordList.Items.Add(Game.Char1)
            Game.WordList.Items.Add(Game.Char2)
            Game.WordList.Items.Add(Game.Char3)
            Game.WordList.Items.Add(Game.Char4)
            Game.WordList.Items.Add(Game.Char5)
            Game.WordList.Items.Add(Game.Char6)
            Game.WordList.Items.Add(Game.Char7)
        ElseIf WordLength = 8 Then 'WordLength = 8.
            Game.Char1 = Game.Word(0).ToString.ToUpper
            Game.Char2 = Game.Word(1).ToString.ToUpper
            Game.Char3 = Game.Word(2).ToString.ToUpper
            Game.Char4 = Game.Word(3).ToString.ToUpper
            Game.Char5 = Game.Word(4).ToString.ToUpper
            Game.Char6 = Game.Word(5).ToString.ToUpper
            Game.Char7 = Game.Word(6).ToString.ToUpper
            Game.Char8 = Game.Word(7).ToString.ToUpper
            Game.WordList.Items.Add(Game.Char1)
            Game.WordList.Items.Add(Game.Char2)
            Game.WordList.Items.Add(Game.Char3)
            Game.WordList.Items.Add(Game.Char4)
            Game.WordList.Items.Add(Game.Char5)
            Game.WordList.Items.Add(Game.Char6)
            Game.WordList.Items.Add(Game.Char7)
            Game.WordList.Items.Add(Game.Char8)
        ElseIf WordLength = 9 Then 'WordLength = 9.
            Game.Char1 = Game.Word(0).ToString.ToUpper
            Game.Char2 = Game.Word(1).ToString.ToUpper
            Game.Char3 = Game.Word(2).ToString.ToUpper
            Game.Char4 = Game.Word(3).ToString.ToUpper
            Game.Char5 = Game.Word(4).ToString.ToUpper
            Game.Char6 = Game.Word(5).ToString.ToUpper
            Game.Char7 = Game.Word(6).ToString.ToUpper
            Game.Char8 = Game.Word(7).ToString.ToUpper
            Game.Char9 = Game.Word(8).ToString.ToUpper
            Game.WordList.Items.Add(Game.Char1)
            Game.WordList.Items.Add(Game.Char2)
            Game.WordList.Items.Add(Game.Char3)
            Game.WordList.Items.Add(Game.Char4)
            Game.WordList.Items.Add(Game.Char5)
            Game.WordList.Items.Add(Game.Char6)
            Game.WordList.Items.Add(Game.Char7)
            Game.WordList.Items.Add(Game.Char8)
            Game.WordList.Items.Add(Game.Char9)
        ElseIf WordLength = 10 Then 'WordLength = 10.
            Game.Char1 = Game.Word(0).ToString.ToUpper
            Game.Char2 = Game.Word(1).ToString.ToUpper
            Game.Char3 = Game.Word(2).ToString.ToUpper
            Game.Char4 = Game.Word(3).ToString.ToUpper
            Game.Char5 = Game.Word(4).ToString.ToUpper
            Game.Char6 = Game.Word(5).ToString.ToUpper
            Game.Char7 = Game.Word(6).ToString.ToUpper
            Game.Char8 = Game.Word(7).ToString.ToUpper
            Game.Char9 = Game.Word(8).ToString.ToUpper
            Game.Char10 = Game.Word(9).ToString.ToUpper
            Game.WordList.Items.Add(Game.Char1)
            Game.WordList.Items.Add(Game.Char2)
            Game.WordList.Items.Add(Game.Char3)
            Game.WordList.Items.Add(Game.Char4)
            Game.WordList.Items.Add(Game.Char5)
            Game.WordList.Items.Add(Game.Char6)
            Game.WordList.Items.Add(Game.Char7)
            Game.WordList.Items.Add(Game.Char8)
            Game.WordList.Items.Add(Game.Char9)
            Game.WordList.Items.Add(Game.Char10)
        ElseIf WordLength = 11 Then 'WordLength = 11.
            Game.Char1 = Game.Word(0).ToString.ToUpper
            Game.Char2 = Game.Word(1).ToString.ToUpper
            Game.Char3 = Game.Word(2).ToString.ToUpper
            Game.Char4 = Game.Word(3).ToString.ToUpper
            Game.Char5 = Game.Word(4).ToString.ToUpper
            Game.Char6 = Game.Word(5).ToString.ToUpper
            Game.Char7 = Game.Word(6).ToString.ToUpper
            Game.Char8 = Game.Word(7).ToString.ToUpper
            Game.Char9 = Game.Word(8).ToString.ToUpper
            Game.Char10 = Game.Word(9).ToString.ToUpper
            Game.Char11 = Game.Word(10).ToString.ToUpper
            Game.WordList.Items.Add(Game.Char1)
            Game.WordList.Items.Add(Game.Char2)
            Game.WordList.Items.Add(Game.Char3)
            Game.WordList.Items.Add(Game.Char4)
            Game.WordList.Items.Add(Game.Char5)
            Game.WordList.Items.Add(Game.Char6)
            Game.WordList.Items.Add(Game.Char7)
            Game.WordList.Items.Add(Game.Char8)
            Game.WordList.Items.Add(Game.Char9)
            Game.WordList.Items.Add(Game.Char10)
            Game.WordList.Items.Add(Game.Char11)
        ElseIf WordLength = 12 Then 'WordLength = 12.
            Game.Char1 = Game.Word(0).ToString.ToUpper
            Game.Char2 = Game.Word(1).ToString.ToUpper
            Game.Char3 = Game.Word(2).ToString.ToUpper
            Game.Char4 = Game.Word(3).ToString.ToUpper
            Game.Char5 = Game.Word(4).ToString.ToUpper
            Game.Char6 = Game.Word(5).ToString.ToUpper
            Game.Char7 = Game.Word(6).ToString.ToUpper
            Game.Char8 = Game.Word(7).ToString.ToUpper
            Game.Char9 = Game.Word(8).ToString.ToUpper
            Game.Char10 = Game.Word(9).ToString.ToUpper
            Game.Char11 = Game.Word(10).ToString.ToUpper
            Game.Char12 = Game.Word(11).ToString.ToUpper
            Game.WordList.Items.Add(Game.Char1)
            Game.WordList.Items.Add(Game.Char2)
            Game.WordList.Items.Add(Game.Char3)
            Game.WordList.Items.Add(Game.Char4)
            Game.WordList.Items.Add(Game.Char5)
            Game.WordList.Items.Add(Game.Char6)
            Game.WordList.Items.Add(Game.Char7)
            Game.WordList.Items.Add(Game.Char8)
            Game.WordList.Items.Add(Game.Char9)
            Game.WordList.Items.Add(Game.Char10)
            Game.WordList.Items.Add(Game.Char11)
            Game.WordList.Items.Add(Game.Char12)
        End If
    End Sub
    Public Sub ResetGame() 'Resets the game for new round.
        ' If none of the three radios is checked, Diff stays 1, the same as Easy.
        Dim Diff As Integer = 1 'Difficulty set at one.
        If GameSettings.EasyRadio.Checked Then 'if the easy radio is checked = 1
            Diff = 1
        ElseIf GameSettings.HardRadio.Checked Then 'if hard radio is checked = 2
            Diff = 2
        ElseIf GameSettings.ChallengeRadio.Checked Then 'if challengeradio is checked = 3
            Diff = 3
        End If

        ' Diff is always 1, 2 or 3 here, matching Easy, Hard and Challenge.
        HangmanProfiles.GenerateProfiles(Diff) 'Generates profiles to use.
        ClearLetters() 'Clears letters from last round.
        HideCharacterLength() 'Hide Character length variables from last round.

        Game.TrialInfoTitle.Visible = True 'True to show.
        Game.TrialInfo.Visible = True 'True to show.
        Game.HangmanImage.Visible = False 'False to hide.
        Game.Hangman2Image.Visible = False 'False to hide.
        Game.Hangman3Image.Visible = False 'False to hide.
        Game.BackgroundImage = My.Resources.GameBackground_2 'Set background to background image.
        Game.PlayButton.Visible = True 'True to show.
        ' Emptying WordList here is what lets AssignLetters start the next word at list index 0.
        Game.WordList.Items.Clear() 'Clears Letters.
        Game.GameStarted = False 'Sets game to false so game can start again.
        InGame.EnableDifficulty() 'Enables radio buttons to be selected.
        InGame.Reset() 'Resets InGame dependant variables.
        Game.WrongGuesses.Text = " " 'Didnt like when i left it empty "". Works now.

    End Sub
End Module
