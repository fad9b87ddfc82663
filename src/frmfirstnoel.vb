''' <summary>
''' Plays "thefirstnoel" through frmPlayMusic on a Label2 click, stops the music on disposal, and on
''' load shows Form1 topmost just right of this form, aligned 16 pixels below text1.
''' </summary>
Public Class frmfirstnoel

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        frmPlayMusic.playMusic("thefirstnoel")
    End Sub

    Private Sub frmfirstnoel_Disposed(sender As System.Object, e As System.EventArgs) Handles Me.Disposed
        frmPlayMusic.stopMusic()
    End Sub

    Private Sub frmfirstnoel_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Form1.Left = Left + Width + 32
        Form1.Top = Top + text1.Top + 16
        Form1.Show()
        Form1.TopMost = True
    End Sub
End Class
