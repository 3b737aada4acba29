''' <summary>
''' Ends a round from a "Win" or "Loss" string by optionally playing a sound, showing a message, and
''' changing the score label by 1, 2 or 3 points depending on which difficulty radio button is
''' checked.
''' </summary>
Module FinishGame
    Public Sub GameState(GameState As String)
        If GameState = "Win" Then
            If GameSettings.SoundCheckBox.Checked = True Then My.Computer.Audio.Play(My.Resources.Correct, AudioPlayMode.Background)
            ' Only Easy uses the He_ message; Hard and Challenge both use the They_ message.
            If GameSettings.EasyRadio.Checked = True Then MessageBox.Show(Initialize.GetStatement(My.Resources.He_WinMessage), "Saved!") Else MessageBox.Show(Initialize.GetStatement(My.Resources.They_WinMessage), "Saved!")
            If GameSettings.EasyRadio.Checked = True Then
                ' The text converts implicitly, so "4" plus 1 is stored back as "5".
                Game.ScoreNumber.Text += 1
            ElseIf GameSettings.HardRadio.Checked = True Then
                Game.ScoreNumber.Text += 2
            ElseIf GameSettings.ChallengeRadio.Checked = True Then
                Game.ScoreNumber.Text += 3
            End If
        ElseIf GameState = "Loss" Then
            If GameSettings.SoundCheckBox.Checked = True Then My.Computer.Audio.Play(My.Resources.Wrong, AudioPlayMode.Background)
            If GameSettings.EasyRadio.Checked = True Then MessageBox.Show(Initialize.GetStatement(My.Resources.He_LossMessage), "Oh-oh") Else MessageBox.Show(Initialize.GetStatement(My.Resources.They_LossMessage), "Oh-oh")
            If GameSettings.EasyRadio.Checked = True Then
                Game.ScoreNumber.Text -= 1
            ElseIf GameSettings.HardRadio.Checked = True Then
                Game.ScoreNumber.Text -= 2
            ElseIf GameSettings.ChallengeRadio.Checked = True Then
                Game.ScoreNumber.Text -= 3
            End If
        End If
    End Sub
End Module
