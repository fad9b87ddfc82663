Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: leaves no window open after a test, and raises events as Windows Forms does.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Property PlayerUrl As String
        Get
            Return My.Forms.frmPlayMusic.AxWindowsMediaPlayer1.URL
        End Get
    End Property

    ''' <summary>
    ''' Calls the protected On&lt;eventName&gt; method of a control or component, which raises the event.
    ''' </summary>
    Protected Shared Sub Raise(target As Object, eventName As String, e As EventArgs)
        target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Protected Shared Function ShowSanta() As Form1
        My.Forms.Form1.Show()
        Return My.Forms.Form1
    End Function

    Protected Shared Function OpenSilentNight(santa As Form1) As frmSilentNight
        santa.SilentNightToolStripMenuItem.PerformClick()
        Return My.Forms.frmSilentNight
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For i = Application.OpenForms.Count - 1 To 0 Step -1
            Application.OpenForms(i).Close()
        Next
    End Sub
End Class
