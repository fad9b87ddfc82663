''' <summary>
''' Loading this form places Form1 to its right, and clicking Label2 plays
''' Music\wewishyouamerrychristmas.mid through the shared frmPlayMusic.
''' </summary>
Public Class frmwewishyouamerrychristmas

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        frmPlayMusic.playMusic("wewishyouamerrychristmas")
    End Sub

    Private Sub frmwewishyouamerrychristmas_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Disposing the form stops playback, so the song does not go on after the form closes.
        frmPlayMusic.stopMusic()
    End Sub

    Private Sub frmwewishyouamerrychristmas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Form1.Left = Me.Left + Me.Width + 32
        Form1.Top = Me.Top + text1.Top + 16
        Form1.Show()
        Form1.TopMost = True
    End Sub
End Class
