Imports System.Reflection
Imports Hangman_Major

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The game's default form instances, as its modules use them, and the player's two inputs that
''' the tests cannot make by a plain call: Enter in a text box, and OK on a modal message box.
''' </summary>
Module Screens
    ReadOnly Property Forms As Hangman_Major.My.MyProject.MyForms
        Get
            Return Hangman_Major.My.MyProject.Forms
        End Get
    End Property

    Sub PressEnter(Box As TextBox, Text As String)
        Box.Text = Text
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>
    ''' Runs Action, which ends the program. The next tests run in this same process: let them end
    ''' it and show screens again, and drain the quit message that Exit posts so that their message
    ''' boxes still wait.
    ''' </summary>
    Sub EndProgram(Action As Action)
        Try
            Action()
        Finally
            Initialize.Exiting = False
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' Runs Action, closing each message box it shows; WhileShown runs while the box is up.
    ''' Returns "caption: text" for each box.
    ''' </summary>
    Function Answer(Action As Action, Optional WhileShown As Action = Nothing) As List(Of String)
        Dim Said As New List(Of String)
        Dim Clock As New Timer With {.Interval = 20}
        AddHandler Clock.Tick,
            Sub()
                For Each Box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Box.GetType().Name = "MessageBoxForm" AndAlso Box.Visible Then
                        Said.Add(Box.Text & ": " & CStr(Box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Box)))
                        If WhileShown IsNot Nothing Then WhileShown()
                        Box.Close()
                    End If
                Next
            End Sub
        Clock.Start()
        Try
            Action()
        Finally
            Clock.Stop()
        End Try
        Return Said
    End Function
End Module
