' Stand-in for Windows Media Player's ActiveX control, which can't be had here:
' it plays no sound or picture, it only shows the file it is given until it is closed.
Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Label

        Public Property URL As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        Public Sub close()
            Text = ""
        End Sub
    End Class
End Namespace
