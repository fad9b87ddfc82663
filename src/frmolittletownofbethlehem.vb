' Positions Form1 to this form's right on load and keeps it on top, stopping music on disposal and
' playing this carol's tune from Label2.
Imports System.Windows.Forms
Public Class frmolittletownofbethlehem

    Private Sub frmolittletownofbethlehem_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        frmPlayMusic.stopMusic()
    End Sub

    Private Sub frmolittletownofbethlehem_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The 32-pixel gap keeps Form1 clear of this form's right edge.
        Form1.Left = Me.Left + Me.Width + 32
        Form1.Top = Me.Top + text1.Top + 16
        Form1.Show()
        Form1.TopMost = True

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        frmPlayMusic.playMusic("olittletownofbethlehem")
    End Sub
End Class
