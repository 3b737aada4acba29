Module HangmanProfiles

    ''' <summary>
    ''' Generates court cases for player
    ''' </summary>
    ''' <param name="Count">The amount of profiles to generate</param>
    Public Sub GenerateProfiles(ByVal Count As Integer)
        Dim Court As String = "Local Court"
        ' Three slots each, so Count must be 1 to 3; entries at or above Count keep these presets.
        Dim Names(2) As String
        Dim Scenarios(2) As String
        Names(0) = "Bob"
        Names(1) = "Trump"
        Names(2) = "David"
        Scenarios(0) = "Stole rice"
        Scenarios(1) = "Killed squirrel"
        Scenarios(2) = "Burned own house"
        For i = 0 To Count - 1
            Names(i) = Initialize.GetStatement(My.Resources.HangmanNames)
            Scenarios(i) = Initialize.GetStatement(My.Resources.HangmanScenarios)
        Next
        ' Any other Count leaves "Local Court".
        If Count = 1 Then
            Court = "Local Court"
        ElseIf Count = 2 Then
            Court = "State Court"
        ElseIf Count = 3 Then
            Court = "Supreme Court"
        End If
        AppendProfile(Count, Court, Names, Scenarios)
    End Sub

    ''' <summary>
    ''' Appends cases for the player
    ''' </summary>
    ''' <param name="Count">The amount of cases to append</param>
    ''' <param name="Court">The type of Court the player is in</param>
    ''' <param name="Names">The names of the Clients</param>
    ''' <param name="Scenarios">The scenarios the clients are in</param>
    Public Sub AppendProfile(ByVal Count As Integer, ByVal Court As String, ByVal Names() As String, ByVal Scenarios() As String)
        Dim TrialInfo() As String = {"", "", "", "", "", "", "", "", "", "", "", "", ""}
        TrialInfo(0) = "Court: " & Court
        TrialInfo(2) = "Hangman: "
        For i = 0 To Count - 1
            TrialInfo(2) += Names(i)
            If i <> Count - 1 Then
                TrialInfo(2) += ", "
            End If
        Next
        TrialInfo(4) = "Profiles:"
        ' For Count 3, n takes 6, 9, 12, so n / 3 - 2 gives 0, 1, 2, with a blank line before each
        ' profile.
        For n As Integer = 6 To (Count + 1) * 3 Step 3
            TrialInfo(n) = Names(n / 3 - 2) & ": " & Scenarios(n / 3 - 2)
        Next
        Game.TrialInfo.Lines = TrialInfo
    End Sub

    ''' <summary>
    ''' Selects a random scenario or profile
    ''' </summary>
    ''' <param name="Statements">The text that holds the statements, one a line</param>
    ''' <returns>A randomly selected name or scenario</returns>
    Function GetStatement(ByVal Statements As String)
        Dim ChosenStatement As String = "This is an error"
        Dim CountReader As New IO.StringReader(Statements)
        Dim PickReader As New IO.StringReader(Statements)
        Dim Count, ChosenIndex As Integer
        Count = 0
        ' This reader only counts lines; the second one starts fresh for the pick.
        While CountReader.Peek <> -1
            CountReader.ReadLine()
            Count += 1
        End While
        CountReader.Dispose()
        CountReader.Close()
        Randomize()
        ' Int drops the fraction, so each line from 1 to Count is equally likely: Count 5 and Rnd
        ' 0.95 give Int(4.75) + 1 = 5. Only empty input (Count 0) needs the step back.
        ChosenIndex = Int(Rnd() * Count) + 1
        If ChosenIndex > Count Then ChosenIndex -= 1
        Dim m As Integer = 0
        ' Keeps the last of ChosenIndex lines read; empty input gives ChosenIndex 0 and the default
        ' text.
        While Not m = ChosenIndex
            ChosenStatement = PickReader.ReadLine
            m += 1
        End While
        Return ChosenStatement
    End Function

End Module
