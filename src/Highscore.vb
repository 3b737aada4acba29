' Keeps a top-ten highscore table in application settings and shows it in two rich text boxes.
' When the form closes, AddNameScore appends the current name and score (or a placeholder) and
' builds eleven-slot arrays padded with defaults. BubbleSort orders those arrays by descending
' score and passes them to UpdateHighScore, which fills the boxes and stores the sorted arrays in
' the two fields. AddNameScore then copies the fields back into settings and drops the eleventh
' entry.
Imports System.ComponentModel

Public Class Highscore
    ''' <summary>
    ''' Set only by UpdateHighScore; AddNameScore reads them right after BubbleSort, so that call
    ''' must come first.
    ''' </summary>
    Dim SortedNamesStringArray()
    Dim SortedScoresStringArray()

    Private Sub MenuButton_Click(sender As Object, e As EventArgs) Handles MenuButton.Click
        Me.Hide()
        GameMenu.Show()

        'Set the custom cursor to GameMenu from Highscore
        GameMenu.Cursor = New Cursor(My.Resources.nt_normal.Handle)

    End Sub
    'Mouse Enters Button

    Private Sub MenuButton_MouseEnter(sender As Object, e As EventArgs) Handles MenuButton.MouseEnter
        MenuButton.ForeColor = Color.Snow


    End Sub


    Private Sub MenuButton_MouseHover(sender As Object, e As EventArgs) Handles MenuButton.MouseHover

        MenuButton.ForeColor = Color.Snow

    End Sub


    Private Sub MenuButton_MouseLeave(sender As Object, e As EventArgs) Handles MenuButton.MouseLeave
        MenuButton.ForeColor = Color.Crimson


    End Sub

    Private Sub Highscore_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        ' The shared Initialize.Exiting flag lets the save and exit run only on the first pass
        ' through this handler.
        If Initialize.Exiting Then Return Else Initialize.Exiting = True
        AddNameScore()
        Application.Exit()

    End Sub

    Sub UpdateHighScore(ByVal Names() As String, ByVal Scores() As Integer)
        Dim ScoresStringArray() As String = Array.ConvertAll(Scores, Function(x) x.ToString())


        Dim NameLines() As String = RichTextBox1.Lines
        Dim ScoreLines() As String = RichTextBox2.Lines

        For i = 0 To 18 Step 2
            NameLines(i) = Names(i / 2)
            ScoreLines(i) = ScoresStringArray(i / 2)
        Next
        RichTextBox1.Lines = NameLines
        RichTextBox2.Lines = ScoreLines
        SortedNamesStringArray = Names
        SortedScoresStringArray = ScoresStringArray

    End Sub

    ''' <summary>
    ''' Sorts by score in descending order in place, moving each name with its score; for example,
    ''' scores 5, 9 become 9, 5. The strict &lt; keeps tied scores in their earlier order.
    ''' </summary>
    Sub BubbleSort(ByVal Names() As String, ByVal Scores() As Integer)
        Dim SwapScore As Integer
        Dim SwapName As String

        For x = Scores.Length - 1 To 1 Step -1
            For y = 0 To x - 1
                If Scores(y) < Scores(y + 1) Then
                    SwapScore = Scores(y)
                    SwapName = Names(y)
                    Scores(y) = Scores(y + 1)
                    Names(y) = Names(y + 1)
                    Scores(y + 1) = SwapScore
                    Names(y + 1) = SwapName

                End If
            Next
        Next
        UpdateHighScore(Names, Scores)
    End Sub

    Sub AddNameScore()
        ' An empty name or a zero score still adds one entry, a Dummy with -99999, so the list
        ' grows by one and the later trim still applies.
        If GameName.NameText.Text <> "" And Game.ScoreNumber.Text <> "0" Then
            My.Settings.HighscoreNames.Add(GameName.NameText.Text)
            My.Settings.HighscoreScores.Add(Game.ScoreNumber.Text)
        Else
            My.Settings.HighscoreNames.Add("Dummy")
            My.Settings.HighscoreScores.Add("-99999")
        End If


        ' The stored Count sets how many default slots are overwritten, so it must not exceed
        ' eleven.
        BubbleSort(ConvertToStrArray(My.Settings.HighscoreNames.Count), ConvertToIntArray(My.Settings.HighscoreScores.Count))
        For i = 0 To SortedNamesStringArray.Length - 1
            ' A short stored list grows here to hold all eleven sorted entries, padding included.
            If i = My.Settings.HighscoreNames.Count Then
                My.Settings.HighscoreNames.Add("")
                My.Settings.HighscoreScores.Add("")
            End If
            My.Settings.HighscoreNames(i) = SortedNamesStringArray(i)
            My.Settings.HighscoreScores(i) = SortedScoresStringArray(i)
        Next
        ' The copy leaves both lists with at least eleven entries; removing index 10 keeps the top
        ' ten and drops the lowest score.
        My.Settings.HighscoreNames.RemoveAt(10)
        My.Settings.HighscoreScores.RemoveAt(10)

    End Sub

    Function ConvertToIntArray(ByVal Length As Integer)


        ' The eleven slots start at -99999, so empty slots sort below any real score.
        Dim ScoresStringArray(10) As String
        ScoresStringArray(0) = "-99999"
        ScoresStringArray(1) = "-99999"
        ScoresStringArray(2) = "-99999"
        ScoresStringArray(3) = "-99999"
        ScoresStringArray(4) = "-99999"
        ScoresStringArray(5) = "-99999"
        ScoresStringArray(6) = "-99999"
        ScoresStringArray(7) = "-99999"
        ScoresStringArray(8) = "-99999"
        ScoresStringArray(9) = "-99999"
        ScoresStringArray(10) = "-99999"

        For i = 0 To Length - 1
            ScoresStringArray(i) = My.Settings.HighscoreScores(i)
        Next
        ' A stored score that cannot be parsed becomes 0.
        Dim ScoresIntArray() As Integer = Array.ConvertAll(ScoresStringArray, Function(s) CInt(ConvertToInteger(s)))


        Return ScoresIntArray
    End Function
    Function ConvertToStrArray(ByVal Length As Integer)
        ' Placeholder names A to K pair with the -99999 padding scores.
        Dim NamesStringArray(10) As String
        NamesStringArray(0) = "A"
        NamesStringArray(1) = "B"
        NamesStringArray(2) = "C"
        NamesStringArray(3) = "D"
        NamesStringArray(4) = "E"
        NamesStringArray(5) = "F"
        NamesStringArray(6) = "G"
        NamesStringArray(7) = "H"
        NamesStringArray(8) = "I"
        NamesStringArray(9) = "J"
        NamesStringArray(10) = "K"
        For i = 0 To Length - 1
            NamesStringArray(i) = My.Settings.HighscoreNames(i)
        Next

        Return NamesStringArray
    End Function
    ''' <summary>
    ''' TryParse leaves value at 0 when parsing fails, so "" or "abc" both return 0.
    ''' </summary>
    Function ConvertToInteger(ByVal input As String)
        Dim value As Integer = 0
        Integer.TryParse(input, value)

        Return value


    End Function

End Class
