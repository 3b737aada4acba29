' Stand-in for the Windows Media Player ActiveX control (AxWMPLib), which cannot be had here:
' no COM and no Windows DLL. It is a plain Control that plays nothing; it holds only the members
' the game calls, and keeps the modes it is given.
Namespace Global.AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State
        Public ReadOnly Property settings As New PlayerSettings

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Class PlayerSettings
            Private ReadOnly Modes As New Dictionary(Of String, Boolean)

            Public Sub setMode(ByVal mode As String, ByVal value As Boolean)
                Modes(mode) = value
            End Sub
        End Class
    End Class
End Namespace
