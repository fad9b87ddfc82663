' Lets Label2 start this carol's tune and disposal stop it, while loading places Form1 beside the
' form and keeps it on top.
Imports System.Windows.Forms
Public Class frmjoytotheworld

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        frmPlayMusic.playMusic("joytotheworld")
    End Sub

    Private Sub frmjoytotheworld_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        frmPlayMusic.stopMusic()
    End Sub

    Private Sub frmjoytotheworld_Load(sender As Object, e As EventArgs) Handles Me.Load
        Form1.Left = Me.Left + Me.Width + 32
        ' text1.Top is measured inside this form, so Form1 lines up only roughly with text1, 16
        ' pixels lower.
        Form1.Top = Me.Top + text1.Top + 16
        Form1.Show()
        Form1.TopMost = True

    End Sub
End Class
