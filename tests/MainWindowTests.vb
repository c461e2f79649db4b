Imports AxShockwaveFlashObjects

''' <summary>The main window's jobs, through its own menu items as a user clicks them.</summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' Each test opens its own main window, and Dispose closes every open form, including any side
    ''' windows the test opened.
    ''' </summary>
    Private ReadOnly Main As Transformice = OpenMain()

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Expected values come from My.Settings rather than literals, so the checks hold whatever
    ''' defaults are saved; only the scale is fixed at NoScale.
    ''' </summary>
    Private Sub AssertGameDefaults(movie As String)
        Assert.Equal(movie, Player(Main).Movie)
        Assert.Equal(My.Settings.DefaultQuality, Player(Main).Quality2)
        Assert.Equal("NoScale", Player(Main).CtlScale)
        Assert.Equal(My.Settings.DefaultAlign, Player(Main).SAlign)
        Assert.Equal(My.Settings.FlashMenu, Player(Main).Menu)
    End Sub

    <Fact>
    Public Sub StartOpensOneGameTabAndTitleShowsIt()
        Assert.Equal({"Right Click Me"}, TabTexts(Main))
        AssertGameDefaults(GameMovie)
        Assert.True(Player(Main).Playing)
        ' The Title timer is shortened so the caption change is seen well inside PumpUntil's
        ' five-second default; the current caption is the failure message.
        Main.Title.Interval = 50
        Assert.True(PumpUntil(Function() Main.Text = "Transformice+ 7.1.1 Right Click Me"), Main.Text)
    End Sub

    <Fact>
    Public Sub GameTabsOpenWithTheDefaultsAndAreSelected()
        Main.AddToolStripMenuItem.PerformClick()
        ' Each added tab is selected at once, so the three adds land at indices 1, 2 and 3 after
        ' the starting tab at 0.
        Assert.Equal(1, Main.TabControl.SelectedIndex)
        AssertGameDefaults(GameMovie)
        Main.BouboumToolStripMenuItem.PerformClick()
        Assert.Equal(2, Main.TabControl.SelectedIndex)
        AssertGameDefaults("http://bouboum.atelier801.com/ChargeurBouboum.swf")
        Main.FortoresseToolStripMenuItem.PerformClick()
        Assert.Equal(3, Main.TabControl.SelectedIndex)
        AssertGameDefaults("http://fortoresse.com/ChargeurFortoresse.swf")
        Assert.Equal({"Right Click Me", "Transformice", "Bouboum", "Fortoresse"}, TabTexts(Main))
    End Sub

    <Fact>
    Public Sub ForumsTabHoldsTheForumAndCloses()
        Main.ForumsToolStripMenuItem.PerformClick()
        Assert.Equal({"Right Click Me", "Forums"}, TabTexts(Main))
        Assert.Equal("http://www.transformice.com/forum/ChargeurJessica.swf", Player(Main).Movie)
        ' The forum tab leaves the focus on its page: closing it must not throw.
        Main.CloseToolStripMenuItem.PerformClick()
        Assert.Equal({"Right Click Me"}, TabTexts(Main))
        ' With the forum tab gone, the starting tab at index 0 is the selected one.
        Assert.Equal(0, Main.TabControl.SelectedIndex)
    End Sub

    <Fact>
    Public Sub CloseStopsTheSelectedTabSelectsTheLastAndNeverClosesTheLastTab()
        Main.AddToolStripMenuItem.PerformClick()
        Main.BouboumToolStripMenuItem.PerformClick()
        ' Tabs are [Right Click Me, Transformice, Bouboum]; selecting index 0 makes the first
        ' player the one closed.
        Main.TabControl.SelectTab(0)
        Dim closed As AxShockwaveFlash = Player(Main)
        Main.CloseToolStripMenuItem.PerformClick()
        ' The closed player must be stopped and disposed, not merely removed from the tabs.
        Assert.False(closed.Playing)
        Assert.True(closed.IsDisposed)
        Assert.Equal({"Transformice", "Bouboum"}, TabTexts(Main))
        ' After closing index 0, two tabs remain and index 1, the last, is selected.
        Assert.Equal(1, Main.TabControl.SelectedIndex)
        ' The first click closes the selected last tab, leaving one; the second finds a single tab
        ' and leaves it open.
        Main.CloseToolStripMenuItem.PerformClick()
        Main.CloseToolStripMenuItem.PerformClick()
        Assert.Equal({"Transformice"}, TabTexts(Main))
        ' The tab count and NextTabIndex agree again: a new tab is added and selected.
        Main.AddToolStripMenuItem.PerformClick()
        ' The new tab lands at index 1, after the single remaining tab, and is selected.
        Assert.Equal(1, Main.TabControl.SelectedIndex)
    End Sub

    <Fact>
    Public Sub MultilineTurnsOnAndOff()
        ' These suffixed items belong to the multiline setting; the unsuffixed Enabled and
        ' Disabled items below drive the player's menu instead.
        Main.EnabledToolStripMenuItem1.PerformClick()
        Assert.True(Main.TabControl.Multiline)
        Main.DisabledToolStripMenuItem1.PerformClick()
        Assert.False(Main.TabControl.Multiline)
    End Sub

    <Fact>
    Public Sub RenameRenamesTheSelectedTabAndCloseHidesThePanel()
        Main.AddToolStripMenuItem.PerformClick()
        Main.RenameToolStripMenuItem.PerformClick()
        Assert.True(Main.TabRename.Visible)
        Main.TextBox1.Text = "My room"
        ' Button1 applies TextBox1's text to the selected tab, which is the added one at index 1;
        ' Button2 only hides the panel.
        Main.Button1.PerformClick()
        Assert.Equal({"Right Click Me", "My room"}, TabTexts(Main))
        Main.Button2.PerformClick()
        Assert.False(Main.TabRename.Visible)
    End Sub

    <Fact>
    Public Sub NewWindowOpensAnotherMainWindowWithItsOwnTab()
        Main.NewWindowToolStripMenuItem.PerformClick()
        ' The pump lets the second window load before the lookup; Single fails unless exactly one
        ' other main window is open.
        Pump(0.2)
        Dim other As Transformice = Application.OpenForms.OfType(Of Transformice)().Single(Function(window) window IsNot Main)
        Assert.Equal({"Right Click Me"}, TabTexts(other))
        other.AddToolStripMenuItem.PerformClick()
        ' Adding a tab in the second window leaves the first window's count at 1, so each window
        ' keeps its own tabs.
        Assert.Equal(2, other.TabControl.TabCount)
        Assert.Equal(1, Main.TabControl.TabCount)
    End Sub

    <Fact>
    Public Sub SideWindowsOpenFromTheMenu()
        Main.ForumsToolStripMenuItem1.PerformClick()
        Main.IRCToolStripMenuItem.PerformClick()
        Main.CheeseForMiceToolStripMenuItem.PerformClick()
        Main.TransformiceWikiToolStripMenuItem.PerformClick()
        Pump(0.2)
        ' The forum window is checked through its FlashContainer, the others through their
        ' captions.
        Assert.True(Opened(Of Forums)().FlashContainer.Visible)
        Assert.Equal("IRC", Opened(Of IRC)().Text)
        Assert.Equal("Cheese For Mice", Opened(Of CFM)().Text)
        Assert.Equal("Transformice Wiki!", Opened(Of TFMWiki)().Text)
    End Sub

    ''' <summary>Clicks the item and reads the selected tab's player.</summary>
    Private Sub AssertClick(item As ToolStripMenuItem, expected As Object, read As Func(Of AxShockwaveFlash, Object))
        item.PerformClick()
        ' The player is read after the click, so it is whichever tab is selected at that moment.
        Assert.Equal(expected, read(Player(Main)))
    End Sub

    <Fact>
    Public Sub ScaleChangesOnlyTheSelectedPlayer()
        Main.AddToolStripMenuItem.PerformClick()
        Dim scale As Func(Of AxShockwaveFlash, Object) = Function(p) p.CtlScale
        AssertClick(Main.ShowAllToolStripMenuItem, "ShowAll", scale)
        AssertClick(Main.StretchToolStripMenuItem, "ExactFit", scale)
        AssertClick(Main.FillToolStripMenuItem, "NoBorder", scale)
        ' ToolStripMenuItem2 is the item that restores NoScale, the value new tabs start with.
        AssertClick(Main.ToolStripMenuItem2, "NoScale", scale)
        Main.ShowAllToolStripMenuItem.PerformClick()
        ' ShowAll was clicked while tab 1 was selected, so tab 0's player must still hold the
        ' NoScale it opened with.
        Assert.Equal("NoScale", CType(Main.TabControl.TabPages(0).Controls(0), AxShockwaveFlash).CtlScale)
    End Sub

    <Fact>
    Public Sub QualitySetsThePlayersQuality()
        Dim quality As Func(Of AxShockwaveFlash, Object) = Function(p) p.Quality2
        AssertClick(Main.AutoLowToolStripMenuItem, "AutoLow", quality)
        AssertClick(Main.LowToolStripMenuItem, "Low", quality)
        AssertClick(Main.MediumToolStripMenuItem, "Medium", quality)
        AssertClick(Main.AutoHighToolStripMenuItem, "AutoHigh", quality)
        AssertClick(Main.HighToolStripMenuItem, "High", quality)
        AssertClick(Main.BestToolStripMenuItem, "Best", quality)
    End Sub

    <Fact>
    Public Sub AlignSetsThePlayersAlignment()
        Dim align As Func(Of AxShockwaveFlash, Object) = Function(p) p.SAlign
        AssertClick(Main.TopLeftToolStripMenuItem, "TL", align)
        AssertClick(Main.TopToolStripMenuItem, "T", align)
        AssertClick(Main.TopRightToolStripMenuItem, "TR", align)
        AssertClick(Main.LeftToolStripMenuItem, "L", align)
        AssertClick(Main.CenterToolStripMenuItem, "M", align)
        AssertClick(Main.RightToolStripMenuItem, "R", align)
        AssertClick(Main.BottomLeftToolStripMenuItem, "BL", align)
        AssertClick(Main.BottomToolStripMenuItem, "B", align)
        AssertClick(Main.BottomRightToolStripMenuItem, "BR", align)
    End Sub

    <Fact>
    Public Sub RightClickControlsTurnThePlayersMenuOffAndOn()
        Dim menu As Func(Of AxShockwaveFlash, Object) = Function(p) p.Menu
        AssertClick(Main.DisabledToolStripMenuItem, False, menu)
        AssertClick(Main.EnabledToolStripMenuItem, True, menu)
    End Sub

    <Fact>
    Public Sub BorderStyleFullscreenAndTransparencyChangeTheWindow()
        Main.NoneToolStripMenuItem.PerformClick()
        Assert.Equal(FormBorderStyle.None, Main.FormBorderStyle)
        Main.HideMaximizeAndMinimizeToolStripMenuItem.PerformClick()
        Assert.Equal(FormBorderStyle.SizableToolWindow, Main.FormBorderStyle)
        Main.FullToolStripMenuItem.PerformClick()
        Assert.Equal(FormBorderStyle.Sizable, Main.FormBorderStyle)
        Main.FullscreenModeToolStripMenuItem.PerformClick()
        Assert.True(PumpUntil(Function() Main.WindowState = FormWindowState.Maximized))
        ' Values are boxed into Object arrays so a single Equal compares border style and TopMost
        ' together.
        Assert.Equal({FormBorderStyle.None, CObj(True)}, {CObj(Main.FormBorderStyle), Main.TopMost})
        Main.FullscreenModeToolStripMenuItem.PerformClick()
        ' Leaving fullscreen restores Normal state, Sizable borders and TopMost off.
        Assert.True(PumpUntil(Function() Main.WindowState = FormWindowState.Normal))
        Assert.Equal({FormBorderStyle.Sizable, CObj(False)}, {CObj(Main.FormBorderStyle), Main.TopMost})
        Main.BackgroundToolStripMenuItem.PerformClick()
        Assert.Equal(Color.FromArgb(106, 116, 149), Main.TransparencyKey)
        Main.MiceToolStripMenuItem.PerformClick()
        Assert.Equal(Color.FromArgb(120, 88, 58), Main.TransparencyKey)
        Main.OpaqueToolStripMenuItem.PerformClick()
        ' Opaque clears the key to Color.Empty rather than to another colour.
        Assert.Equal(Color.Empty, Main.TransparencyKey)
    End Sub

    <Fact>
    Public Sub MouseholeContinueJourneyClosesOnlyTheDialog()
        Main.MouseholeToolStripMenuItem.PerformClick()
        Pump(0.2)
        Dim dialog = Opened(Of Mousehole)()
        ' OnClick is protected on Control, so it is invoked by reflection to raise
        ' ContinueJourney's Click without any input.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog.ContinueJourney, {EventArgs.Empty})
        Pump(0.2)
        Assert.True(dialog.IsDisposed)
        ' The dialog is disposed while the main window stays visible.
        Assert.True(Main.Visible)
    End Sub

    <Fact>
    Public Sub ScreenshotWindowHoldsACaptureOfThePrimaryScreen()
        Main.ScreenshotToolStripMenuItem.PerformClick()
        Pump(0.2)
        ' The capture matches the primary screen's size, as Screenshot_Load sizes its bitmap from
        ' Screen.PrimaryScreen.Bounds.
        Assert.Equal(Screen.PrimaryScreen.Bounds.Size, Opened(Of Screenshot)().ScreenImage.Image.Size)
    End Sub
End Class
