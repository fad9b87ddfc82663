''' <summary>
''' Plays songs in the embedded media player by setting its URL to a file under Music\; stopping
''' loads a silent clip.
''' </summary>
Public Class frmPlayMusic


    Public Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
    End Sub

    Sub playMusic(fileName As String)
        Call stopMusic()
        If (fileName = "intro.wav") Then
            AxWindowsMediaPlayer1.URL = "Music\" & fileName
        Else
            ' Names other than intro.wav get .mid added, so "rudolf" loads Music\rudolf.mid.
            AxWindowsMediaPlayer1.URL = "Music\" & fileName & ".mid"
        End If

    End Sub

    Sub stopMusic()
        AxWindowsMediaPlayer1.URL = "Music\_nosound.wav"
    End Sub
End Class
