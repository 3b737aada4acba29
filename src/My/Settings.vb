Namespace My
    Partial Friend NotInheritable Class MySettings
        ''' <summary>
        ''' The high-score lists are changed in place. Mono writes a collection setting on Save only
        ''' when it has been assigned, so each is assigned to itself before it is saved.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            HighscoreNames = HighscoreNames
            HighscoreScores = HighscoreScores
        End Sub
    End Class
End Namespace
