' Stand-in for Windows Media Player's ActiveX control (AxWMPLib.AxWindowsMediaPlayer), which these
' machines lack. It plays nothing: it keeps the URL it is given and writes it to standard output.
Namespace Global.AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private mediaUrl As String

        Public Property URL() As String
            Get
                Return mediaUrl
            End Get
            Set(ByVal value As String)
                mediaUrl = value
                Console.WriteLine("Media player URL: " & value)
            End Set
        End Property

        Public Property OcxState() As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
