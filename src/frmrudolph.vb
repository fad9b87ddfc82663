''' <summary>
''' Loading this form places Form1 beside it, clicking Label2 plays Music\rudolf.mid, and disposing
''' the form stops the music.
''' </summary>
Public Class frmrudolph
    Private Sub frmrudolph_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        frmPlayMusic.stopMusic()
    End Sub

    Private Sub frmrudolph_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Form1.Left = Me.Left + Me.Width + 32
        Form1.Top = Me.Top + text1.Top + 16
        Form1.Show()
        ' TopMost is set after Show, so Form1 stays above this form.
        Form1.TopMost = True
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        frmPlayMusic.playMusic("rudolf")
    End Sub
End Class
