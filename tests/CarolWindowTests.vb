''' <summary>
''' Tests the carol windows opened from Santa's menu and their play labels, judging the music by the
''' URL that the base class reads from the music window. Santa and the Silent Night window are
''' opened through base helpers, and carols are reached through My.Forms default instances. The
''' first test records where the carol window stood at the moment Santa moved, then checks Santa's
''' final position against it.
''' </summary>
Public Class CarolWindowTests
    Inherits FormTest

    <Fact>
    Public Sub CarolItemClosesTheOtherCarolAndShowsTheWordsBesideSanta()
        Dim santa = ShowSanta()
        Dim before = OpenSilentNight(santa)

        ' Under Mono the carol window moves a pixel after its Load, so where it stood while Santa was
        ' placed is read as Santa moves.
        Dim expected As Point
        ' The handler is attached before the click so it fires during placement; if Santa never
        ' moves, expected stays (0,0) and the last assert fails. Example: carol Left 100, Width
        ' 400, Top 50, text1.Top 20 gives (532, 86).
        AddHandler santa.LocationChanged,
            Sub()
                Dim placing = My.Forms.frmfirstnoel
                expected = New Point(placing.Left + placing.Width + 32, placing.Top + placing.text1.Top + 16)
            End Sub

        santa.ToolStripMenuItem9.PerformClick()
        Dim carol = My.Forms.frmfirstnoel

        Assert.True(before.IsDisposed)
        Assert.True(carol.Visible)
        Assert.StartsWith("The first Noel the angel did say", carol.text1.Text)
        Assert.Equal(expected, santa.Location)
    End Sub

    <Fact>
    Public Sub PlayLabelOfEachCarolPlaysItsTune()
        ' Maps each My.Forms property name to its tune file name, which does not always follow the
        ' form name, as in frmrudolph to rudolf.
        Dim carols = New Dictionary(Of String, String) From {
            {"frmawayinamanger", "awayinamanger"}, {"frmdeckthehall", "deckthehall"},
            {"frmfrostythesnowman", "frostythesnowman"}, {"frmharktheheraldangel", "harktheheraldangel"},
            {"frmJingleBells", "jinglebells"}, {"frmjinglebellrock", "jinglebellrock"},
            {"frmjoytotheworld", "joytotheworld"}, {"frmocomeallyefaithful", "ocomeallyefaithful"},
            {"frmOHolyNight", "oholynight"}, {"frmolittletownofbethlehem", "olittletownofbethlehem"},
            {"frmrudolph", "rudolf"}, {"frmSilentNight", "silentnight"}, {"frmfirstnoel", "thefirstnoel"},
            {"frm12daysofchristmas", "12daysofchristmas"}, {"frmwewishyouamerrychristmas", "wewishyouamerrychristmas"}}
        For Each carol In carols
            ' CallByName reads the My.Forms property by its name, so each default instance is
            ' created on first use.
            Dim window = CType(CallByName(My.Forms, carol.Key, CallType.Get), Form)
            window.Show()

            ' frm12daysofchristmas plays from Label1, and every other carol plays from Label2.
            Raise(window.Controls(If(carol.Key = "frm12daysofchristmas", "Label1", "Label2")), "Click", EventArgs.Empty)

            ' For example, silentnight expects "Music\silentnight.mid".
            Assert.Equal("Music\" & carol.Value & ".mid", PlayerUrl)
            window.Close()
        Next
    End Sub

    <Fact>
    Public Sub ClosingACarolWindowStopsTheMusic()
        Dim santa = ShowSanta()
        santa.ToolStripMenuItem8.PerformClick()
        Dim carol = My.Forms.frmrudolph
        Raise(carol.Label2, "Click", EventArgs.Empty)

        ' Closing the window after its tune has started must switch the player to the silent file.
        carol.Close()

        Assert.Equal("Music\_nosound.wav", PlayerUrl)
    End Sub
End Class
