''' <summary>
''' Label2 starts the "deckthehall" music through frmPlayMusic, and disposal stops it; on load Form1
''' is moved beside this form, at its right edge plus 32 and text1's height plus 16, then shown
''' topmost.
''' </summary>
Public Class frmdeckthehall

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        frmPlayMusic.playMusic("deckthehall")
    End Sub

    Private Sub frmdeckthehall_Disposed(sender As System.Object, e As System.EventArgs) Handles Me.Disposed
        frmPlayMusic.stopMusic()
    End Sub

    Private Sub frmdeckthehall_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Form1.Left = Left + Width + 32
        Form1.Top = Top + text1.Top + 16
        Form1.Show()
        Form1.TopMost = True
    End Sub
End Class
