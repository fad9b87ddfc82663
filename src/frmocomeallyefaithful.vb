' Carol form tied to the shared frmPlayMusic player: Label2 plays the tune, disposal stops it, and
' loading shows Form1 topmost to the right.
Imports System.Windows.Forms
Public Class frmocomeallyefaithful

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        ' Each carol form passes its own key string to the same shared player.
        frmPlayMusic.playMusic("ocomeallyefaithful")
    End Sub

    Private Sub frmocomeallyefaithful_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        frmPlayMusic.stopMusic()
    End Sub

    Private Sub frmocomeallyefaithful_Load(sender As Object, e As EventArgs) Handles Me.Load
        Form1.Left = Me.Left + Me.Width + 32
        Form1.Top = Me.Top + text1.Top + 16
        Form1.Show()
        Form1.TopMost = True
    End Sub
End Class
