''' <summary>
''' Clicking Label2 plays Music\silentnight.mid through frmPlayMusic, and disposing the form stops
''' the music.
''' </summary>
Public Class frmSilentNight

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        frmPlayMusic.playMusic("silentnight")
    End Sub

    Private Sub frmSilentNight_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        frmPlayMusic.stopMusic()
    End Sub

    Private Sub frmSilentNight_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Form1 opens 32 pixels right of this form, with its top offset by text1.Top plus 16.
        Form1.Left = Me.Left + Me.Width + 32
        Form1.Top = Me.Top + text1.Top + 16
        Form1.Show()
        Form1.TopMost = True
    End Sub
End Class
