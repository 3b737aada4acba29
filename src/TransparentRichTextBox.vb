''' <summary>
''' Rich text box that paints no background of its own, shows no scroll bars, and refreshes its
''' parent on each text change.
''' </summary>
Friend Class TransparentRichTextBox
    Inherits RichTextBox
    Public Sub New()
        MyBase.New()
        Me.ScrollBars = RichTextBoxScrollBars.None
    End Sub   'New
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Or keeps every base extended style and adds the &H20 bit.
            cp.ExStyle = cp.ExStyle Or &H20
            Return cp
        End Get
    End Property 'CreateParams
    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        'Do Nothing
    End Sub
    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        MyBase.OnTextChanged(e)
        If Me.Parent IsNot Nothing Then
            ' Nothing here paints a background, so the parent redraws to replace stale pixels
            ' behind the old text.
            Me.Parent.Refresh()
        End If
    End Sub
End Class 'TransparentRichTextBox
