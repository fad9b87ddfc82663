''' <summary>
''' Runs a small desktop widget window with a drag-to-move picture, a Christmas countdown label and
''' a context menu of carols. On load it makes its background see-through, places itself near the
''' top-right of the screen, starts an intro sound through the shared frmPlayMusic form and fills
''' the countdown, which Timer1 keeps refreshing. Dragging the picture moves the window, and
''' double-clicking it stops the music and sends Win+M. Most menu handlers call closeAll first, then
''' show one song form, play a medley through frmPlayMusic, or open a web address with ShellExecute,
''' so at most one song form is left open.
''' </summary>
Public Class Form1
    'API call to simulate keyboard
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)
    ''' <summary>
    ''' Uses the ANSI entry point, so the string arguments are passed as ANSI text; an hwnd of 0
    ''' means the launched item has no owner window.
    ''' </summary>
    Public Declare Function ShellExecute Lib "Shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' Virtual-key code of the left Windows key, pressed and released by Desktop.
    ''' </summary>
    Const VK_LWIN = &H5B
    ''' <summary>
    ''' Flag that turns a keybd_event call into a key release; without it the key is reported as
    ''' pressed.
    ''' </summary>
    Const KEYEVENTF_KEYUP = &H2
    ''' <summary>
    ''' True only between a MouseDown and the next MouseUp on PictureBox1; MouseMove moves the form
    ''' only while it is set.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Horizontal offset of the cursor from the form's left edge, captured at MouseDown.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' Holds the return value of the most recent ShellExecute call; nothing in this form reads it.
    ''' </summary>
    Public rc As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pixels painted in the form's back colour become transparent, and giving the picture box
        ' the same colour leaves only its image visible.
        TransparencyKey = BackColor

        PictureBox1.BackColor = BackColor
        Me.ContextMenuStrip = ContextMenuStrip1

        ' Fractions of the screen size give the start position, e.g. on a 1920x1080 screen Left
        ' becomes 1344 and Top becomes 108.
        Left = 0.7 * My.Computer.Screen.Bounds.Width
        Top = 0.1 * My.Computer.Screen.Bounds.Height

        frmPlayMusic.playMusic("intro.wav")
        ' Filling the label here means it is not blank until Timer1's first tick.
        Days()
    End Sub

    Sub play(ByVal fileName As String)

    End Sub

    ''' <summary>
    ''' Stops the playing sound before minimizing the desktop windows.
    ''' </summary>
    Private Sub PictureBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        frmPlayMusic.stopMusic()
        Desktop()
    End Sub

    Sub Desktop()
        ' Any runtime error from the keyboard calls is skipped, so the handler never raises.
        On Error Resume Next
        ' Presses Windows, presses and releases M (code 77), then releases Windows; this nesting
        ' forms the Win+M chord that minimizes all windows.
        keybd_event(VK_LWIN, 0, 0, 0)
        keybd_event(77, 0, 0, 0)
        keybd_event(77, 0, KEYEVENTF_KEYUP, 0)
        keybd_event(VK_LWIN, 0, KEYEVENTF_KEYUP, 0)
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        drag = True
        ' Screen coordinates are used because the form moves under the cursor. Example: cursor at
        ' (500,300) and form at (450,280) store an offset of (50,20).
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
        ' Label1 is hidden as soon as a drag starts and is not shown again here.
        Label1.Visible = False
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the grabbed point under the cursor: with offset
            ' (50,20), a cursor at (600,350) puts the form at (550,330).
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        ' Clearing the flag stops later mouse moves, made without the button held, from moving the
        ' window.
        drag = False

    End Sub

    ''' <summary>
    ''' Song forms are closed first, then the music form so sound stops, then this form.
    ''' </summary>
    Private Sub ExitThisProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitThisProgramToolStripMenuItem.Click
        closeAll()
        frmPlayMusic.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes each of the fifteen song forms, so whichever is open goes away before another is
    ''' shown or the program exits.
    ''' </summary>
    Private Sub closeAll()
        frmawayinamanger.Close()
        frmdeckthehall.Close()
        frmJingleBells.Close()
        frmocomeallyefaithful.Close()
        frmOHolyNight.Close()
        frmSilentNight.Close()
        frmjoytotheworld.Close()
        frmrudolph.Close()
        frmfirstnoel.Close()
        frmolittletownofbethlehem.Close()
        frmfrostythesnowman.Close()
        frmharktheheraldangel.Close()
        frmwewishyouamerrychristmas.Close()
        frmjinglebellrock.Close()
        frm12daysofchristmas.Close()


    End Sub

    ''' <summary>
    ''' Closing all song forms before Show leaves the chosen one as the only song form open.
    ''' </summary>
    Private Sub OHolyNightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OHolyNightToolStripMenuItem.Click
        closeAll()
        frmOHolyNight.Show()

    End Sub

    Private Sub SilentNightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SilentNightToolStripMenuItem.Click
        closeAll()
        frmSilentNight.Show()

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        closeAll()
        frmJingleBells.Show()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        closeAll()
        frmocomeallyefaithful.Show()

    End Sub

    ''' <summary>
    ''' Opens no song form; the medley plays through the shared music form after the song forms are
    ''' closed.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        closeAll()
        frmPlayMusic.playMusic("medley123")


    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        closeAll()
        frmPlayMusic.playMusic("medley-piano")

    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        closeAll()
        frmawayinamanger.Show()

    End Sub
    ''' <summary>
    ''' Writes the whole-day count to the next Christmas into lblDays; called at load and on each
    ''' Timer1 tick.
    ''' </summary>
    Private Sub Days()
        Dim xmas As Date
        Dim xyear As Integer
        ' The year is taken from today; after 25 December the count runs to next year's Christmas.
        xyear = Year(Today)
        ' On 25 December this date equals Today, is not earlier, and so is kept, giving a count of
        ' zero.
        xmas = DateSerial(xyear, 12, 25)
        If xmas < Today Then xmas = DateSerial(xyear + 1, 12, 25)
        ' Now carries the time of day while xmas is midnight, so the span is less than whole days,
        ' e.g. at noon on 20 December it is four and a half days.
        lblDays.Text = DateDiff(DateInterval.Day, Now, xmas) & " days till Christmas!"
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        closeAll()
        frmjoytotheworld.Show()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        closeAll()
        frmrudolph.Show()
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        closeAll()
        frmfirstnoel.Show()
    End Sub

    ''' <summary>
    ''' Recomputing on each tick keeps the label correct after midnight while the widget stays open.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Days()

    End Sub

    Private Sub ToolStripMenuItem3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        closeAll()
        frmdeckthehall.Show()
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        closeAll()
        frmolittletownofbethlehem.Show()
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        closeAll()
        frmfrostythesnowman.Show()
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        closeAll()
        frmharktheheraldangel.Show()

    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        closeAll()
        frmwewishyouamerrychristmas.Show()

    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        closeAll()
        frmjinglebellrock.Show()
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        closeAll()
        frm12daysofchristmas.Show()
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        closeAll()
        rc = ShellExecute(0, "", "_nosound.wav", "", "", 6)
        rc = ShellExecute(0, "", "http://www.youtube.com/watch?v=bPvAQxZsgpQ", "", "", 3)

    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        closeAll()
        rc = ShellExecute(0, "", "_nosound.wav", "", "", 6)
        rc = ShellExecute(0, "", "http://www.youtube.com/watch?v=_zMhSjDqvRs&feature=player_embedded", "", "", 1)

    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        closeAll()
        rc = ShellExecute(0, "", "_nosound.wav", "", "", 6)
        rc = ShellExecute(0, "", " http://www.youtube.com/user/ClassicXmas#p/u/22/IjimSj2AvFA", "", "", 3)

    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        closeAll()
        rc = ShellExecute(0, "", "_nosound.wav", "", "", 6)
        rc = ShellExecute(0, "", " http://www.youtube.com/user/ClassicXmas#p/u/35/s_W7p35SzuI", "", "", 3)

    End Sub

    ''' <summary>
    ''' An empty operation makes ShellExecute use the default verb, so the address opens in the
    ''' default browser; show command 1 opens it in a normal window.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        closeAll()
        rc = ShellExecute(0, "", "http://youtu.be/bPvAQxZsgpQ", "", "", 1)
    End Sub

    Private Sub ToolStripMenuItem16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        closeAll()
        rc = ShellExecute(0, "", "http://youtu.be/4qa6Eyfx0mE", "", "", 1)
    End Sub

    Private Sub ToolStripMenuItem17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        closeAll()
        rc = ShellExecute(0, "", "http://youtu.be/SOszvL9lgSs", "", "", 1)
    End Sub

    Private Sub ToolStripMenuItem18_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        closeAll()
        rc = ShellExecute(0, "", "http://youtu.be/pwp1CH5R-w4", "", "", 1)
    End Sub

    Private Sub ToolStripMenuItem19_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        closeAll()
        rc = ShellExecute(0, "", "http://youtu.be/TAFj2-u2cGQ", "", "", 1)
    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        closeAll()
        rc = ShellExecute(0, "", "http://youtu.be/Dpylr2H7h7E", "", "", 1)
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        closeAll()
        rc = ShellExecute(0, "", "http://youtu.be/VATmgtmR5o4", "", "", 1)
    End Sub

    Private Sub LiebestraumNo3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiebestraumNo3ToolStripMenuItem.Click
        closeAll()
        rc = ShellExecute(0, "", "http://youtu.be/l8pvtsPzEsc", "", "", 1)
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        closeAll()
        rc = ShellExecute(0, "", "http://youtu.be/R-EGKpbIBuw", "", "", 1)
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        closeAll()
        rc = ShellExecute(0, "", "http://youtu.be/OsOUcikyGRk", "", "", 1)
    End Sub

    ''' <summary>
    ''' Unlike the other link handlers this one skips closeAll, so an open song form stays open.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        rc = ShellExecute(0, "", "http://www.softwarehome.example\", "", "", 1)
    End Sub

    ''' <summary>
    ''' Closes the song forms, then opens its address in the default browser like the other link
    ''' items.
    ''' </summary>
    Private Sub TimeToSayGoodbyeSarahBrightmanAndAndreaBocelliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeToSayGoodbyeSarahBrightmanAndAndreaBocelliToolStripMenuItem.Click
        closeAll()
        rc = ShellExecute(0, "", "http://youtu.be/Nl9WMIPzd6w", "", "", 1)
    End Sub

    ''' <summary>
    ''' Follows the same close-then-open pattern with its own web address.
    ''' </summary>
    Private Sub XmasSongsPictures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XmasSongsPictures.Click
        closeAll()
        rc = ShellExecute(0, "", "http://youtu.be/JqwDrZ4bNY0", "", "", 1)

    End Sub
End Class
