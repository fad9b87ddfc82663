Imports System.Reflection

''' <summary>
''' Tests Santa's window: startup, the countdown, dragging, and menu items that switch music, open
''' links or end the program.
''' </summary>
Public Class SantaWindowTests
    Inherits FormTest

    Private Shared Function DaysTillChristmas() As String
        ' Christmas of this year, moved to next year from 26 December on; on the 25th it stays,
        ' since xmas is not less than Today.
        Dim xmas = New Date(Today.Year, 12, 25)
        If xmas < Today Then xmas = xmas.AddYears(1)
        ' Counts from Now rather than Today, and Fix truncates toward zero. For example, at 18:00
        ' on 24 December the span is 0.25 days, giving "0 days till Christmas!". At 06:00 on 25
        ' December it is -0.25, which also gives 0.
        Return Fix((xmas - Now).TotalDays) & " days till Christmas!"
    End Function

    <Fact>
    Public Sub StartShowsSantaWithTheCountdownAndPlaysTheIntro()
        Dim app As New My.MyApplication()
        ' Invokes the protected OnCreateMainForm as the application framework would at startup,
        ' then reads the protected MainForm to check that it is Form1's default instance.
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim santa = CType(GetType(My.MyApplication).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form)
        Assert.Same(My.Forms.Form1, santa)

        santa.Show()

        Assert.Equal(DaysTillChristmas(), My.Forms.Form1.lblDays.Text)
        Assert.NotNull(My.Forms.Form1.PictureBox1.Image)
        Assert.Equal("Music\intro.wav", PlayerUrl)
    End Sub

    <Fact>
    Public Sub TimerTickBringsTheCountdownUpToDate()
        Dim santa = ShowSanta()
        ' Stale text, so the tick must rewrite it.
        santa.lblDays.Text = "52 days till christmas"

        Raise(santa.Timer1, "Tick", EventArgs.Empty)

        Assert.Equal(DaysTillChristmas(), santa.lblDays.Text)
    End Sub

    <Fact>
    Public Sub DraggingSantaMovesTheWindowWithThePointerUntilReleased()
        Dim santa = ShowSanta()
        santa.Location = New Point(200, 100)
        Cursor.Position = New Point(250, 160)

        Raise(santa.PictureBox1, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 50, 57, 0))
        ' The cursor moves by (150,140) from where the button went down, so the window must move
        ' from (200,100) to (350,240).
        Cursor.Position = New Point(400, 300)
        Raise(santa.PictureBox1, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 200, 197, 0))

        Assert.Equal(New Point(350, 240), santa.Location)
        Assert.False(santa.Label1.Visible)

        Raise(santa.PictureBox1, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 200, 197, 0))
        ' After release, a move with no button held must leave the window where it is.
        Cursor.Position = New Point(500, 500)
        Raise(santa.PictureBox1, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 150, 260, 0))

        Assert.Equal(New Point(350, 240), santa.Location)
    End Sub

    <Fact>
    Public Sub DoubleClickOnSantaStopsTheMusic()
        Dim santa = ShowSanta()
        Assert.Equal("Music\intro.wav", PlayerUrl)

        Raise(santa.PictureBox1, "DoubleClick", EventArgs.Empty)

        Assert.Equal("Music\_nosound.wav", PlayerUrl)
    End Sub

    <Fact>
    Public Sub MedleyItemsCloseTheCarolWindowAndPlayTheMedleys()
        Dim santa = ShowSanta()
        Dim carol = OpenSilentNight(santa)

        santa.ToolStripMenuItem1.PerformClick()
        Assert.True(carol.IsDisposed)
        Assert.Equal("Music\medley123.mid", PlayerUrl)

        santa.ToolStripMenuItem5.PerformClick()
        Assert.Equal("Music\medley-piano.mid", PlayerUrl)
    End Sub

    <Fact>
    Public Sub VideoItemClosesTheCarolWindowAndOpensTheVideo()
        Dim santa = ShowSanta()
        Dim carol = OpenSilentNight(santa)

        santa.ToolStripMenuItem23.PerformClick()

        Assert.True(carol.IsDisposed)
        ' rc above 32 is taken here as the video having opened.
        Assert.True(santa.rc > 32)
    End Sub

    <Fact>
    Public Sub SiteItemOpensTheSiteAndLeavesTheCarolWindowOpen()
        Dim santa = ShowSanta()
        Dim carol = OpenSilentNight(santa)

        santa.ToolStripMenuItem21.PerformClick()

        Assert.True(santa.rc > 32)
        Assert.True(carol.Visible)
    End Sub

    <Fact>
    Public Sub EndProgramClosesEveryWindow()
        ' Instances are held before closing so the asserts check these windows rather than fresh
        ' default instances.
        Dim santa = My.Forms.Form1
        Dim player = My.Forms.frmPlayMusic
        santa.Show()
        Dim carol = OpenSilentNight(santa)

        santa.ExitThisProgramToolStripMenuItem.PerformClick()

        Assert.True(carol.IsDisposed)
        Assert.True(player.IsDisposed)
        Assert.True(santa.IsDisposed)
    End Sub
End Class
