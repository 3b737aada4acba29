''' <summary>
''' Checks the name screen. A name typed and confirmed with Go shows on both the menu and the game
''' screen. A 31-character name brings an error box and is emptied. Closing the name screen after
''' three reset clicks on the settings screen ends the program and leaves no form open.
''' </summary>
Public Class NameScreenTests
    <Fact>
    Sub EnteredNameReachesTheMenuAndTheGameScreen()
        Forms.GameName.Show()
        Forms.GameName.NameText.Text = "Sam"
        Forms.GameName.GoButton.PerformClick()
        Assert.True(Forms.GameMenu.Visible)
        Assert.Equal("Sam", Forms.GameMenu.NameLabel.Text)
        Assert.Equal("Sam", Forms.Game.NameLabel.Text)
    End Sub

    <Fact>
    Sub NameOverThirtyCharactersIsRefusedAndEmptied()
        Dim Said = Answer(Sub() Forms.GameName.NameText.Text = New String("a"c, 31))
        Assert.Equal({"Error!: Too many characters!"}, Said)
        Assert.Equal("", Forms.GameName.NameText.Text)
    End Sub

    <Fact>
    Sub ClosingTheNameScreenAfterAResetEndsTheProgram()
        Forms.GameMenu.Show()
        Forms.GameMenu.SettingButton.PerformClick()
        For i = 1 To 3
            Forms.GameSettings.ResetButton.PerformClick()
        Next
        EndProgram(Sub() Forms.GameName.Close())
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
