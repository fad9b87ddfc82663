''' <summary>
''' Clicking Label2 passes the key "jinglebells" to frmPlayMusic.playMusic, and disposing the form
''' calls stopMusic. On load, Form1 is placed 32 pixels past this form's right edge and 16 below
''' text1's top, then shown topmost.
''' </summary>
Public Class frmJingleBells

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        frmPlayMusic.playMusic("jinglebells")
    End Sub

    Private Sub frmJingleBells_Disposed(sender As Object, e As System.EventArgs) Handles MyBase.Disposed
        frmPlayMusic.stopMusic()
    End Sub

    Private Sub frmJingleBells_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Form1.Left = Me.Left + Me.Width + 32
        Form1.Top = Me.Top + text1.Top + 16
        Form1.Show()
        Form1.TopMost = True
    End Sub
End Class
