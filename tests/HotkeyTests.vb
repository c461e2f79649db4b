''' <summary>
''' The hotkeys as the Hotkeys timer polls them, with keys held on the X server by xdotool, and the
''' timers that turn the polling on and off.
''' </summary>
Public Class HotkeyTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a fresh instance for each test and calls Dispose after it, so every test starts
    ''' from one new main window and CloseAll clears it before the next.
    ''' </summary>
    Private ReadOnly Main As Transformice = OpenMain()

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Takes the tab count at call time, so call it before the keys are held; the returned check
    ''' passes once any tab has been added since.
    ''' </summary>
    Private Function NewTab() As Func(Of Boolean)
        Dim count = Main.TabControl.TabCount
        Return Function() Main.TabControl.TabCount > count
    End Function

    <Fact>
    Public Sub CtrlTOpensAGameTabAndCtrlWClosesIt()
        ' Holding Control_L and t must add a tab within five seconds; the new tab's player is then
        ' selected and read.
        Assert.True(HoldUntil(NewTab(), 5, "Control_L", "t"))
        Assert.Equal({GameMovie, "NoScale"}, {Player(Main).Movie, Player(Main).CtlScale})
        Dim count = Main.TabControl.TabCount
        Assert.True(HoldUntil(Function() Main.TabControl.TabCount < count, 5, "Control_L", "w"))
    End Sub

    <Fact>
    Public Sub F11TogglesFullscreen()
        Assert.True(HoldUntil(Function() Main.FormBorderStyle = FormBorderStyle.None, 5, "F11"))
        Assert.True(PumpUntil(Function() Main.WindowState = FormWindowState.Maximized))
        Assert.True(HoldUntil(Function() Main.FormBorderStyle = FormBorderStyle.Sizable, 5, "F11"))
        Assert.True(PumpUntil(Function() Main.WindowState = FormWindowState.Normal))
    End Sub

    <Fact>
    Public Sub CtrlNumPad7AlignsThePlayerTopLeft()
        Assert.True(HoldUntil(Function() Player(Main).SAlign = "TL", 5, "Control_L", "KP_7"))
    End Sub

    <Fact>
    Public Sub DisableStopsThePollingAndEnableStartsIt()
        Main.DisableToolStripMenuItem.PerformClick()
        ' While polling is off, holding Ctrl+T for 1.5 seconds must add no tab; the short wait
        ' only bounds how long the negative case takes.
        Assert.False(HoldUntil(NewTab(), 1.5, "Control_L", "t"))
        Main.EnableToolStripMenuItem.PerformClick()
        Assert.True(HoldUntil(NewTab(), 5, "Control_L", "t"))
    End Sub

    <Fact>
    Public Sub PollingStopsWhileThePlayerLacksTheFocus()
        Main.RenameToolStripMenuItem.PerformClick()
        Main.TextBox1.Select()
        ' Moving the focus into the rename box must stop the Hotkeys timer within three seconds,
        ' before the keys are tried.
        Assert.True(PumpUntil(Function() Not Main.Hotkeys.Enabled, 3))
        Assert.False(HoldUntil(NewTab(), 1.5, "Control_L", "t"))
        ' Giving the player the focus back is what lets polling resume.
        Player(Main).Select()
        Assert.True(HoldUntil(NewTab(), 5, "Control_L", "t"))
    End Sub
End Class
