''' <summary>
''' Plays the "12daysofchristmas" music via frmPlayMusic when Label1 is clicked and stops it when
''' the form is disposed; on load, Form1 is placed 32 pixels past this form's right edge and level
''' with text1 plus 16, then shown topmost.
''' </summary>
Public Class frm12daysofchristmas

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        frmPlayMusic.playMusic("12daysofchristmas")
    End Sub

    Private Sub frm12daysofchristmas_Disposed(sender As System.Object, e As System.EventArgs) Handles Me.Disposed
        frmPlayMusic.stopMusic()
    End Sub

    Private Sub frm12daysofchristmas_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Form1.Left = Left + Width + 32
        Form1.Top = Top + text1.Top + 16
        Form1.Show()
        Form1.TopMost = True
    End Sub
End Class
