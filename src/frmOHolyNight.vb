' Plays this carol's tune when Label2 is clicked, stops playback when the form is disposed, and
' opens Form1 topmost beside it.
Imports System.Windows.Forms
Public Class frmOHolyNight

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        frmPlayMusic.playMusic("oholynight")
    End Sub

    Private Sub frmOHolyNight_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        frmPlayMusic.stopMusic()
    End Sub

    Private Sub frmOHolyNight_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' For example, Left 100 and Width 400 put Form1 at Left 532.
        Form1.Left = Me.Left + Me.Width + 32
        Form1.Top = Me.Top + text1.Top + 16
        Form1.Show()
        Form1.TopMost = True
    End Sub
End Class
