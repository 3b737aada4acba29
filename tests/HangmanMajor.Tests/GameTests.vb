Imports Hangman_Major
Imports GameResources = Hangman_Major.My.Resources.Resources

Public Class GameTests
    ''' <summary>
    ''' The twelve letter labels in order, so Slots(i) is the label for Word(i).
    ''' </summary>
    Private ReadOnly Slots() As Label
    ''' <summary>
    ''' The twelve underline marks, in the same order as Slots.
    ''' </summary>
    Private ReadOnly Marks() As Control

    Public Sub New()
        ' Each test starts from the screen a new round shows, sound off.
        Forms.GameSettings.SoundCheckBox.Checked = False
        ' xUnit builds a new instance for each test, but the forms are shared default instances,
        ' so the game state is reset here each time.
        Initialize.ResetGame()
        ' Points start from "0", so the expected scores 1, 3 and -2 are exact.
        Forms.Game.ScoreNumber.Text = "0"
        Forms.Game.Show()
        With Forms.Game
            Slots = {.Letter1, .Letter2, .Letter3, .Letter4, .Letter5, .Letter6, .Letter7, .Letter8, .Letter9, .Letter10, .Letter11, .Letter12}
            Marks = {.Line1, .Line2, .Line3, .Line4, .Line5, .Line6, .Line7, .Line8, .Line9, .Line10, .Line11, .Line12}
        End With
    End Sub

    Private Shared Function Court(Level As Integer) As RadioButton
        With Forms.GameSettings
            ' Level counts from 1: 1 is Easy, 2 is Hard and 3 is Challenge. Any other value throws
            ' IndexOutOfRangeException.
            Return {.EasyRadio, .HardRadio, .ChallengeRadio}(Level - 1)
        End With
    End Function

    Private Shared Function LinesOf(Text As String) As String()
        ' Splitting on either CR or LF and dropping empty entries gives one entry per line, even
        ' with CRLF endings. For example, "A" & vbCrLf & "B" gives {"A", "B"}.
        Return Text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Shared Function WrongLetters(Count As Integer) As String()
        ' Returns the first Count letters of A to Z, in order, that are not in the upper-cased
        ' word. For "CAT" and Count 3 that is B, D, E.
        Return "ABCDEFGHIJKLMNOPQRSTUVWXYZ".Select(Function(c) c.ToString()).Where(Function(c) Not Forms.Game.Word.ToUpper().Contains(c)).Take(Count).ToArray()
    End Function

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    Sub PlayStartsARoundOnTheCheckedCourt(Level As Integer)
        Court(Level).Checked = True
        Forms.Game.PlayButton.PerformClick()

        ' The word lists in the same 1-based order as Court.
        Dim Words = {GameResources.letterseasy, GameResources.lettershard, GameResources.letterschallenge}(Level - 1)
        Assert.Contains(Forms.Game.Word, LinesOf(Words))
        Assert.Equal(Forms.Game.Word.Length, Marks.Count(Function(m) m.Visible))
        ' With Length visible marks and the one at index Length - 1 among them, the marks fill the
        ' first Length slots.
        Assert.True(Marks(Forms.Game.Word.Length - 1).Visible)
        Dim Figures = {Forms.Game.HangmanImage, Forms.Game.Hangman2Image, Forms.Game.Hangman3Image}
        Assert.Equal(Level, Figures.Count(Function(f) f.Visible))
        Assert.True(Figures(Level - 1).Visible)
        ' All three difficulty buttons stay locked while a round is on.
        Assert.False(Forms.GameSettings.EasyRadio.Enabled Or Forms.GameSettings.HardRadio.Enabled Or Forms.GameSettings.ChallengeRadio.Enabled)
        Assert.False(Forms.Game.PlayButton.Visible Or Forms.Game.TrialInfo.Visible)
        Assert.True(Forms.Game.GameStarted)
    End Sub

    <Fact>
    Sub EachLineIsPickedAsOftenAsTheOther()
        For Each Pick In New Func(Of String, Object)() {AddressOf Initialize.GetStatement, AddressOf HangmanProfiles.GetStatement}
            ' A fair pick between two lines gives about 2000 "A" in 4000 tries, with a spread of
            ' about 32. A fair picker so stays well inside 1500 to 2500, while one that always
            ' takes the same line does not.
            Dim Firsts = Enumerable.Range(0, 4000).Count(Function(i) CStr(Pick("A" & vbLf & "B")) = "A")
            Assert.InRange(Firsts, 1500, 2500)
        Next
    End Sub

    <Theory>
    <InlineData(1, "He_WinMessage", "1")>
    <InlineData(3, "They_WinMessage", "3")>
    Sub GuessingEveryLetterWinsTheCourtsPoints(Level As Integer, Message As String, Score As String)
        Court(Level).Checked = True
        Forms.Game.PlayButton.PerformClick()
        Dim Word = Forms.Game.Word.ToUpper()

        ' Word(0) is always in the word, so this guess shows no box.
        Dim Said = Answer(Sub() PressEnter(Forms.Game.TextBox1, Word(0)))
        For i = 0 To Word.Length - 1
            ' Every slot whose character equals the first letter shows it, and all other slots
            ' stay empty. For "LEVEL", slots 0 and 4 show L.
            Assert.Equal(If(Word(i) = Word(0), Word(0).ToString(), ""), Slots(i).Text)
        Next
        Assert.Equal("", Forms.Game.TextBox1.Text)
        ' Distinct keeps first-seen order, so Skip(1) drops the letter already guessed, and each
        ' other letter is guessed once.
        For Each Letter In Word.Distinct().Skip(1)
            Said.AddRange(Answer(Sub() PressEnter(Forms.Game.TextBox1, Letter)))
        Next

        ' Only the win box appears: no guess raised an error.
        Assert.Single(Said)
        ' The message resource holds one possible win text per line, shown under the caption
        ' "Saved!".
        Assert.Contains(Said(0), LinesOf(GameResources.ResourceManager.GetString(Message)).Select(Function(l) "Saved!: " & l))
        ' From 0, a win on Easy gives 1 point and a win on Challenge gives 3.
        Assert.Equal(Score, Forms.Game.ScoreNumber.Text)
        Assert.True(Forms.Game.PlayButton.Visible And Forms.GameSettings.EasyRadio.Enabled)
        Assert.False(Forms.Game.GameStarted)
        Assert.Equal("", Slots(0).Text)
    End Sub

    <Fact>
    Sub SevenWrongLettersShowTheWordAndLose()
        Court(2).Checked = True
        Forms.Game.PlayButton.PerformClick()
        Dim Word = Forms.Game.Word.ToUpper()
        ' The word is revealed only while the loss box is up, so WhileShown captures it then.
        Dim Shown As String = Nothing

        Dim Said As New List(Of String)
        For Each Letter In WrongLetters(7)
            ' Empty slots add nothing to the join, so the joined slot texts equal the word.
            Said.AddRange(Answer(Sub() PressEnter(Forms.Game.TextBox1, Letter), Sub() Shown = String.Concat(Slots.Select(Function(s) s.Text))))
        Next

        Assert.Single(Said)
        Assert.Contains(Said(0), LinesOf(GameResources.They_LossMessage).Select(Function(l) "Oh-oh: " & l))
        Assert.Equal(Word, Shown)
        ' A loss on Hard takes 2 points from 0.
        Assert.Equal("-2", Forms.Game.ScoreNumber.Text)
        Assert.False(Forms.Game.GameStarted)
        ' The wrong-guess list is back to a single space after the loss.
        Assert.Equal(" ", Forms.Game.WrongGuesses.Text)
    End Sub

    <Fact>
    Sub NonLetterAndRepeatedWrongLetterCostNoTry()
        ' No round has started yet, so Enter is ignored and no box appears.
        Dim Said = Answer(Sub() PressEnter(Forms.Game.TextBox1, "Q"))
        Assert.Empty(Said)
        Assert.Equal(" ", Forms.Game.WrongGuesses.Text)

        Court(1).Checked = True
        Forms.Game.PlayButton.PerformClick()
        Dim Wrong = WrongLetters(7)
        Said = Answer(Sub()
                          ' "1" is not a letter, and the repeat of Wrong(0) is refused. Only the
                          ' first Wrong(0) counts as a wrong guess.
                          PressEnter(Forms.Game.TextBox1, "1")
                          PressEnter(Forms.Game.TextBox1, Wrong(0))
                          PressEnter(Forms.Game.TextBox1, Wrong(0))
                      End Sub)
        Assert.Equal({"Error!: Invalid letter!", "Error!: Letter guessed already!"}, Said)
        Assert.Equal(" " & Wrong(0), Forms.Game.WrongGuesses.Text)

        ' Six tries are left: the seventh wrong letter loses, not the sixth.
        Answer(Sub() Array.ForEach(Wrong.Skip(1).Take(5).ToArray(), Sub(l) PressEnter(Forms.Game.TextBox1, l)))
        ' Wrong(0) plus five more makes six wrong guesses, and the round is still on.
        Assert.True(Forms.Game.GameStarted)
        Answer(Sub() PressEnter(Forms.Game.TextBox1, Wrong(6)))
        Assert.False(Forms.Game.GameStarted)
    End Sub
End Class
