''' <summary>
''' Clicking Label2 asks frmPlayMusic to play "awayinamanger", and disposing the form stops
''' playback; loading puts Form1 32 pixels right of this form, 16 pixels below text1's offset, shown
''' and kept topmost.
''' </summary>
Public Class frmawayinamanger

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        frmPlayMusic.playMusic("awayinamanger")
    End Sub

    Private Sub frmawayinamanger_Disposed(sender As System.Object, e As System.EventArgs) Handles Me.Disposed
        frmPlayMusic.stopMusic()
    End Sub

    Private Sub frmawayinamanger_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Form1.Left = Left + Width + 32
        Form1.Top = Top + text1.Top + 16
        Form1.Show()
        Form1.TopMost = True
    End Sub

End Class
