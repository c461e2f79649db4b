' Hosts Flash movies in the pages of a TabControl, one AxShockwaveFlash control per page, and lets
' menu items and polled key combinations open, close, scale, align and set the quality of the
' movie in the selected page. Each tab-opening path adds a page, selects it through NextTabIndex,
' docks a new Flash control into it as Controls(0), counts it, and only then sets Movie and the
' display properties. Every later handler reaches the movie through
' TabControl.SelectedTab.Controls(0), so each page must keep its Flash control at index 0 and at
' least one page must exist. Two timers cooperate: Hotkeyer turns the Hotkeys timer on or off from
' window visibility and movie focus, and Hotkeys reads the keyboard state on each tick. Light is
' called after most changes to trim the process working set, and the Resource timer also calls it
' on a schedule.
Imports AxShockwaveFlashObjects
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Public Class Transformice
    ''' <summary>
    ''' Index of the next tab to select. It is raised by one after each tab is added and lowered by
    ''' one after each close, so it stays equal to TabPages.Count. Code that adds or removes tab
    ''' pages some other way must adjust it too, or SelectTab(NextTabIndex) will pick the wrong page
    ''' or go out of range.
    ''' </summary>
    Public NextTabIndex As Integer
    ''' <summary>
    ''' Asks Windows to trim the working set of the process behind the given handle, moving its
    ''' pages out of physical memory; a nonzero return means success, and Light ignores the result.
    ''' </summary>
    Public Declare Function EmptyWorkingSet Lib "psapi.dll" (ByVal hwProc As IntPtr) As Integer
    ''' <summary>
    ''' The returned Short has its high bit set while the key is down and its low bit set if the key
    ''' was pressed since an earlier call; Hotkeys_Tick converts it with CBool, so either bit counts
    ''' as pressed.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetAsyncKeyState")>
    Private Shared Function GetAsyncKeyState(ByVal vkey As System.Windows.Forms.Keys) As Short
    End Function
    ''' <summary>
    ''' Trims this process's working set through EmptyWorkingSet; the Using block disposes the
    ''' Process object once the call returns, so no Process object is left open on each timer tick.
    ''' </summary>
    Public Sub Light()
        Using Current As Process = Process.GetCurrentProcess()
            EmptyWorkingSet(Current.Handle)
        End Using
    End Sub
    ''' <summary>
    ''' Rebuilds the caption on every tick, so it follows tab switches and renames made through
    ''' Button1; it needs a selected page, which the close paths keep by refusing to remove the last
    ''' one.
    ''' </summary>
    Private Sub Title_Tick(sender As System.Object, e As System.EventArgs) Handles Title.Tick
        Me.Text = "Transformice+ 7.1.1" & " " & TabControl.SelectedTab.Text
    End Sub
    ''' <summary>
    ''' Enables both hotkey timers from the saved HotkeysOnOff setting, then builds the first page
    ''' with the same steps as AddToolStripMenuItem_Click: add the page, select it, dock a new Flash
    ''' control, count it, load the movie and apply the saved quality, alignment and menu settings.
    ''' </summary>
    Private Sub Transformice_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Hotkeyer.Enabled = My.Settings.HotkeysOnOff
        Hotkeys.Enabled = My.Settings.HotkeysOnOff
        ' The control is created before its page exists and only parented once the page is
        ' selected, so the SelectedTab.Controls(0) lookups below find this control.
        Dim TFM As New AxShockwaveFlash
        TabControl.TabPages.Add("Right Click Me")
        ' NextTabIndex is 0 here, so this selects the page just added.
        TabControl.SelectTab(NextTabIndex)
        TFM.Name = "Transformice"
        TFM.Dock = DockStyle.Fill
        TabControl.SelectedTab.Controls.Add(TFM)
        NextTabIndex = NextTabIndex + 1
        TFM.Movie = "http://www.transformice.com/TransformiceChargeur.swf"
        ' Focus goes to the movie, then the page, then the movie again, leaving keyboard focus
        ' inside the Flash control, which is what Hotkeyer_Tick checks before it lets the Hotkeys
        ' timer keep running.
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Quality2 = My.Settings.DefaultQuality
        ' NoScale shows the movie at its own size, and the SAlign value from the settings then
        ' decides which edge or corner of the page it sits against.
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoScale"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = My.Settings.DefaultAlign
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Menu = My.Settings.FlashMenu
        Light()
    End Sub
    ''' <summary>
    ''' Opens another game page with the same steps as Transformice_Load; the only differences are
    ''' the page text and that Light runs before the saved display settings are applied.
    ''' </summary>
    Private Sub AddToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AddToolStripMenuItem.Click
        Dim TFM As New AxShockwaveFlash
        TabControl.TabPages.Add("Transformice")
        ' This only lands on the new page while NextTabIndex equals the old page count.
        TabControl.SelectTab(NextTabIndex)
        TFM.Name = "Transformice"
        TFM.Dock = DockStyle.Fill
        TabControl.SelectedTab.Controls.Add(TFM)
        NextTabIndex = NextTabIndex + 1
        TFM.Movie = "http://www.transformice.com/TransformiceChargeur.swf"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        Light()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Quality2 = My.Settings.DefaultQuality
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoScale"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = My.Settings.DefaultAlign
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Menu = My.Settings.FlashMenu
    End Sub
    ''' <summary>
    ''' Closes the selected page unless it is the only one, so a page with a Flash control always
    ''' stays for the handlers that read SelectedTab.Controls(0); with one page left it only trims
    ''' memory.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        If TabControl.TabPages.Count <> 1 Then
            ' The movie is stopped, set not to loop and hidden, then the control is disposed,
            ' which also removes it from the page's Controls collection.
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).StopPlay()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Playing = False
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Loop = False
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Visible = False
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Dispose()
            ' The page reference is kept because RemoveAt only detaches the page from the
            ' TabControl; the page itself is disposed separately below.
            Dim Closed As TabPage = TabControl.SelectedTab
            ' Mono's TabControl throws when it removes the page that holds the focus.
            TabControl.Select()
            TabControl.TabPages.RemoveAt(TabControl.SelectedIndex)
            Closed.Dispose()
            ' The last page is selected whatever position the closed one had: with pages A, B and
            ' C and B closed, Count becomes 2 and index 1, which is C, is selected.
            TabControl.SelectTab(TabControl.TabPages.Count - 1)
            ' Keeps NextTabIndex equal to the new tab count.
            NextTabIndex = NextTabIndex - 1
        End If
        Light()
    End Sub
    ''' <summary>
    ''' Toggles a borderless, maximized, top-most window, with the menu item's Checked state as the
    ''' only record of the mode, which F11 in Hotkeys_Tick reads and writes too. WindowState is set
    ''' to Normal first so that the later Maximized setting takes effect even when the window was
    ''' already maximized. Leaving the mode restores a sizable border and the Normal state.
    ''' </summary>
    Private Sub FullscreenModeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FullscreenModeToolStripMenuItem.Click
        If FullscreenModeToolStripMenuItem.Checked = False Then
            Me.WindowState = FormWindowState.Normal
            Me.FormBorderStyle = FormBorderStyle.None
            Me.WindowState = FormWindowState.Maximized
            Me.TopMost = True
            FullscreenModeToolStripMenuItem.Checked = True
        Else
            Me.FormBorderStyle = FormBorderStyle.Sizable
            Me.WindowState = FormWindowState.Normal
            Me.TopMost = False
            FullscreenModeToolStripMenuItem.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Opens a page with a second movie; unlike the game pages, none of the saved quality, scale,
    ''' alignment or menu settings are applied, and focus goes to the page rather than the movie.
    ''' </summary>
    Private Sub ForumsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ForumsToolStripMenuItem.Click
        Dim Forum As New AxShockwaveFlash
        TabControl.TabPages.Add("Forums")
        TabControl.SelectTab(NextTabIndex)
        Forum.Name = "Forums"
        Forum.Dock = DockStyle.Fill
        TabControl.SelectedTab.Controls.Add(Forum)
        NextTabIndex = NextTabIndex + 1
        Forum.Movie = "http://www.transformice.com/forum/ChargeurJessica.swf"
        TabControl.SelectedTab.Select()
        Light()
    End Sub
    ''' <summary>
    ''' Hides the rename panel without touching the tab text.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        TabRename.Visible = False
    End Sub
    ''' <summary>
    ''' Copies TextBox1 into the selected page's text while leaving the panel open; Title_Tick shows
    ''' the new name in the caption on its next tick.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        TabControl.SelectedTab.Text = TextBox1.Text
    End Sub
    Private Sub RenameToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RenameToolStripMenuItem.Click
        TabRename.Visible = True
    End Sub
    Private Sub NewWindowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NewWindowToolStripMenuItem.Click
        ' Each new window has its own tabs, its own NextTabIndex counter and its own timers.
        Dim Transformice As New Transformice
        Transformice.Show()
    End Sub
    ''' <summary>
    ''' Trims memory on the Resource timer's schedule, independent of the trims that follow tab and
    ''' transparency changes.
    ''' </summary>
    Private Sub Resource_Tick(sender As System.Object, e As System.EventArgs) Handles Resource.Tick
        Light()
    End Sub
    ''' <summary>
    ''' Puts the movie back at its own size, the same action Ctrl+NumPad0 performs in Hotkeys_Tick.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoScale"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
    End Sub
    ''' <summary>
    ''' Zoom(0) under NoScale resets any zoom to the full view; ExactFit then stretches the movie to
    ''' fill the page on both axes, ignoring its aspect ratio. Ctrl with the keypad plus does the
    ''' same.
    ''' </summary>
    Private Sub StretchToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StretchToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoScale"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Zoom(0)
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "ExactFit"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
    End Sub
    ''' <summary>
    ''' After the same zoom reset, NoBorder fills the page while keeping the aspect ratio, cropping
    ''' whatever overflows on one axis. Ctrl with the keypad minus does the same.
    ''' </summary>
    Private Sub FillToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FillToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoScale"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Zoom(0)
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoBorder"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
    End Sub
    ''' <summary>
    ''' The quality items write Quality2 as a string on the selected movie only; new pages still
    ''' take DefaultQuality from the settings. The Auto modes let the player switch quality itself
    ''' while playing.
    ''' </summary>
    Private Sub AutoLowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AutoLowToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Quality2 = "AutoLow"
    End Sub
    Private Sub LowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LowToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Quality2 = "Low"
    End Sub
    Private Sub MediumToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MediumToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Quality2 = "Medium"
    End Sub
    Private Sub AutoHighToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AutoHighToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Quality2 = "AutoHigh"
    End Sub
    Private Sub HighToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HighToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Quality2 = "High"
    End Sub
    Private Sub BestToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BestToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Quality2 = "Best"
    End Sub
    ''' <summary>
    ''' The nine alignment items differ only in the SAlign code they set, and they match the numeric
    ''' keypad layout used in Hotkeys_Tick: 7 is TL, 8 is T, 9 is TR, 5 is M, and 3 is BR.
    ''' </summary>
    Private Sub TopLeftToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TopLeftToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "TL"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
    End Sub
    Private Sub TopToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TopToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "T"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
    End Sub
    Private Sub TopRightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TopRightToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "TR"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
    End Sub
    Private Sub LeftToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LeftToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "L"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
    End Sub
    Private Sub CenterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CenterToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "M"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
    End Sub
    Private Sub RightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RightToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "R"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
    End Sub
    Private Sub BottomLeftToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BottomLeftToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "BL"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
    End Sub
    Private Sub BottomToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BottomToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "B"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
    End Sub
    Private Sub BottomRightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BottomRightToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "BR"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
    End Sub
    ''' <summary>
    ''' Turns the Flash right-click menu on or off for the selected movie only; pages opened later
    ''' still read FlashMenu from the settings.
    ''' </summary>
    Private Sub EnabledToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnabledToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Menu = True
    End Sub
    Private Sub DisabledToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DisabledToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Menu = False
    End Sub
    ''' <summary>
    ''' The border items change only FormBorderStyle and leave the fullscreen item's Checked state
    ''' alone, so a later fullscreen toggle still works from that state.
    ''' </summary>
    Private Sub FullToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FullToolStripMenuItem.Click
        Me.FormBorderStyle = FormBorderStyle.Sizable
    End Sub
    Private Sub HideMaximizeAndMinimizeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HideMaximizeAndMinimizeToolStripMenuItem.Click
        ' SizableToolWindow keeps the window resizable but drops the maximize and minimize
        ' buttons.
        Me.FormBorderStyle = FormBorderStyle.SizableToolWindow
    End Sub
    Private Sub NoneToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NoneToolStripMenuItem.Click
        Me.FormBorderStyle = FormBorderStyle.None
    End Sub
    ''' <summary>
    ''' TransparencyKey makes every pixel of exactly this colour see-through, so any part of a movie
    ''' drawn in it shows what lies behind the window; a pixel one step off stays opaque.
    ''' </summary>
    Private Sub BackgroundToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BackgroundToolStripMenuItem.Click
        Dim background As System.Drawing.Color = System.Drawing.Color.FromArgb(106, 116, 149)
        Me.TransparencyKey = background
        Light()
    End Sub
    Private Sub MiceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MiceToolStripMenuItem.Click
        ' Swaps in a second key colour; only one TransparencyKey is active at a time, so this
        ' replaces the previous one.
        Dim mice As System.Drawing.Color = System.Drawing.Color.FromArgb(120, 88, 58)
        Me.TransparencyKey = mice
        Light()
    End Sub
    Private Sub OpaqueToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpaqueToolStripMenuItem.Click
        ' Color.Empty clears the key, so no colour is see-through.
        Me.TransparencyKey = Color.Empty
        Light()
    End Sub
    ''' <summary>
    ''' Polls the keyboard on each tick instead of handling key events; every combination is tested
    ''' on its own, so several can run in one tick, and any action whose keys are still down on the
    ''' next tick runs again.
    ''' </summary>
    Private Sub Hotkeys_Tick(sender As System.Object, e As System.EventArgs) Handles Hotkeys.Tick
        ' CTRL is read once per tick and reused for every Ctrl combination below.
        Dim CTRL As Boolean = CBool(GetAsyncKeyState(Keys.ControlKey))
        Dim T As Boolean = CBool(GetAsyncKeyState(Keys.T))
        ' Ctrl+T opens a game page like AddToolStripMenuItem_Click, but only NoScale is applied;
        ' quality, alignment and menu keep the control's own defaults.
        If CTRL = True And T = True Then
            Dim TFM As New AxShockwaveFlash
            TabControl.TabPages.Add("Transformice")
            TabControl.SelectTab(NextTabIndex)
            TFM.Name = "Transformice"
            TFM.Dock = DockStyle.Fill
            TabControl.SelectedTab.Controls.Add(TFM)
            NextTabIndex = NextTabIndex + 1
            TFM.Movie = "http://www.transformice.com/TransformiceChargeur.swf"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoScale"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
            Light()
        End If
        Dim W As Boolean = CBool(GetAsyncKeyState(Keys.W))
        ' Ctrl+W closes the selected page with the same steps and the same last-page guard as
        ' CloseToolStripMenuItem_Click.
        If CTRL = True And W = True Then
            If TabControl.TabPages.Count <> 1 Then
                CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).StopPlay()
                CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Playing = False
                CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Loop = False
                CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Visible = False
                CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Dispose()
                Dim Closed As TabPage = TabControl.SelectedTab
                ' Mono's TabControl throws when it removes the page that holds the focus.
                TabControl.Select()
                TabControl.TabPages.RemoveAt(TabControl.SelectedIndex)
                Closed.Dispose()
                TabControl.SelectTab(TabControl.TabPages.Count - 1)
                NextTabIndex = NextTabIndex - 1
            End If
            Light()
        End If
        ' Ctrl+NumPad0 restores the movie's own size, like ToolStripMenuItem2_Click.
        Dim NumPad0 As Boolean = CBool(GetAsyncKeyState(Keys.NumPad0))
        If CTRL = True And NumPad0 = True Then
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoScale"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        End If
        ' Keys.Add and Keys.Subtract are the keypad plus and minus; Ctrl with plus stretches like
        ' StretchToolStripMenuItem_Click, Ctrl with minus fills like FillToolStripMenuItem_Click.
        Dim Add As Boolean = CBool(GetAsyncKeyState(Keys.Add))
        If CTRL = True And Add = True Then
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoScale"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Zoom(0)
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "ExactFit"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        End If
        Dim Subtract As Boolean = CBool(GetAsyncKeyState(Keys.Subtract))
        If CTRL = True And Subtract = True Then
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoScale"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Zoom(0)
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoBorder"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        End If
        ' Ctrl with keypad 7 to 3 sets SAlign in the keypad's own layout, the same codes the
        ' alignment menu items use.
        Dim NumPad7 As Boolean = CBool(GetAsyncKeyState(Keys.NumPad7))
        If CTRL = True And NumPad7 = True Then
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "TL"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        End If
        Dim NumPad8 As Boolean = CBool(GetAsyncKeyState(Keys.NumPad8))
        If CTRL = True And NumPad8 = True Then
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "T"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        End If
        Dim NumPad9 As Boolean = CBool(GetAsyncKeyState(Keys.NumPad9))
        If CTRL = True And NumPad9 = True Then
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "TR"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        End If
        Dim NumPad4 As Boolean = CBool(GetAsyncKeyState(Keys.NumPad4))
        If CTRL = True And NumPad4 = True Then
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "L"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        End If
        Dim NumPad5 As Boolean = CBool(GetAsyncKeyState(Keys.NumPad5))
        If CTRL = True And NumPad5 = True Then
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "M"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        End If
        Dim NumPad6 As Boolean = CBool(GetAsyncKeyState(Keys.NumPad6))
        If CTRL = True And NumPad6 = True Then
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "R"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        End If
        Dim NumPad1 As Boolean = CBool(GetAsyncKeyState(Keys.NumPad1))
        If CTRL = True And NumPad1 = True Then
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "BL"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        End If
        Dim NumPad2 As Boolean = CBool(GetAsyncKeyState(Keys.NumPad2))
        If CTRL = True And NumPad2 = True Then
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "B"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        End If
        Dim NumPad3 As Boolean = CBool(GetAsyncKeyState(Keys.NumPad3))
        If CTRL = True And NumPad3 = True Then
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = "BR"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        End If
        ' F12, F11, F10 and Print Screen need no Ctrl. F12 opens a separate window with its own
        ' pages and counter.
        Dim F12 As Boolean = CBool(GetAsyncKeyState(Keys.F12))
        If F12 = True Then
            Dim Transformice As New Transformice
            Transformice.Show()
        End If
        Dim F11 As Boolean = CBool(GetAsyncKeyState(Keys.F11))
        ' F11 toggles fullscreen with the same steps and Checked bookkeeping as
        ' FullscreenModeToolStripMenuItem_Click.
        If F11 = True Then
            If FullscreenModeToolStripMenuItem.Checked = False Then
                Me.WindowState = FormWindowState.Normal
                Me.FormBorderStyle = FormBorderStyle.None
                Me.WindowState = FormWindowState.Maximized
                Me.TopMost = True
                FullscreenModeToolStripMenuItem.Checked = True
            Else
                Me.FormBorderStyle = FormBorderStyle.Sizable
                Me.WindowState = FormWindowState.Normal
                Me.TopMost = False
                FullscreenModeToolStripMenuItem.Checked = False
            End If
        End If
        Dim F10 As Boolean = CBool(GetAsyncKeyState(Keys.F10))
        ' F10 opens the second movie like ForumsToolStripMenuItem_Click, but this path also moves
        ' focus into the movie afterwards.
        If F10 = True Then
            Dim Forum As New AxShockwaveFlash
            TabControl.TabPages.Add("Forums")
            TabControl.SelectTab(NextTabIndex)
            Forum.Name = "Forums"
            Forum.Dock = DockStyle.Fill
            TabControl.SelectedTab.Controls.Add(Forum)
            NextTabIndex = NextTabIndex + 1
            Forum.Movie = "http://www.transformice.com/forum/ChargeurJessica.swf"
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
            Light()
        End If
        Dim PrintScreen As Boolean = CBool(GetAsyncKeyState(Keys.Snapshot))
        ' Captures the whole primary screen, not just this window, into a 32-bit bitmap the size
        ' of that screen; other monitors are left out.
        If PrintScreen = True Then
            Dim bound As Rectangle = Screen.PrimaryScreen.Bounds
            Dim screenshot As New Bitmap(bound.Width, bound.Height, PixelFormat.Format32bppArgb)
            Dim screenGraph As Graphics = Graphics.FromImage(screenshot)
            ' Copies from the screen's top-left corner to the bitmap's origin; the Graphics object
            ' is disposed right after, while the bitmap lives until Finally.
            screenGraph.CopyFromScreen(bound.X, bound.Y, 0, 0, bound.Size, CopyPixelOperation.SourceCopy)
            screenGraph.Dispose()
            Dim save As New SaveFileDialog
            Try
                save.Title = "Save Amazing Screenie"
                ' A new Guid in the default name keeps repeated captures from proposing the same
                ' file name.
                save.FileName = "Transformice+ Screenshot " & Guid.NewGuid.ToString & ".png"
                save.Filter = "PNG (*.png)|*.png|JPEG (*.jpeg)|*.jpeg|BMP (*.bmp)|*.bmp|" & _
                           "All Files (*.*)|*.*"
                If (save.ShowDialog = DialogResult.OK) Then
                    ' The file name's extension picks the format: .jpeg or .bmp, else PNG.
                    Dim extension As String = LCase(IO.Path.GetExtension(save.FileName))
                    ' The extension is lowered first, so a name ending in .JPEG saves as JPEG and
                    ' one ending in .BMP as BMP, while .jpg, .gif or no extension all fall through
                    ' to PNG. The filter chosen in the dialog is not read here.
                    screenshot.Save(save.FileName, If(extension = ".jpeg", ImageFormat.Jpeg, If(extension = ".bmp", ImageFormat.Bmp, ImageFormat.Png)))
                End If
            Catch ex As Exception
                ' Any failure from the dialog or from Save is shown to the user; Finally disposes
                ' the dialog and the bitmap whether the save ran, was cancelled or failed.
                MsgBox(ex.Message)
            Finally
                save.Dispose()
                screenshot.Dispose()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Multiline wraps the tab headers onto extra rows instead of showing scroll arrows when they
    ''' no longer fit.
    ''' </summary>
    Private Sub EnabledToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles EnabledToolStripMenuItem1.Click
        TabControl.Multiline = True
    End Sub
    Private Sub DisabledToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles DisabledToolStripMenuItem1.Click
        TabControl.Multiline = False
    End Sub
    Private Sub ScreenshotToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ScreenshotToolStripMenuItem.Click
        ' These items call Show on each form through its type name, which in VB uses the form's
        ' default instance, so repeated clicks bring up the same window while it stays open.
        Screenshot.Show()
    End Sub
    Private Sub IRCToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IRCToolStripMenuItem.Click
        IRC.Show()
    End Sub
    Private Sub CheeseForMiceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CheeseForMiceToolStripMenuItem.Click
        CFM.Show()
    End Sub
    Private Sub TransformiceWikiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TransformiceWikiToolStripMenuItem.Click
        TFMWiki.Show()
    End Sub
    Private Sub ForumsToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ForumsToolStripMenuItem1.Click
        Forums.Show()
    End Sub
    Private Sub MouseholeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MouseholeToolStripMenuItem.Click
        Mousehole.Show()
    End Sub
    ''' <summary>
    ''' ShowAll fits the whole movie inside the page while keeping its aspect ratio, leaving empty
    ''' bands on the axis with room to spare.
    ''' </summary>
    Private Sub ShowAllToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowAllToolStripMenuItem.Click
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "ShowAll"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
    End Sub
    Private Sub SupportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SupportToolStripMenuItem.Click
        ' The relative name is resolved against the current directory and opened with whatever
        ' program the system associates with it.
        Process.Start("Support.png")
    End Sub
    ''' <summary>
    ''' Keeps Hotkeys running only while the selected movie has focus: a visible window turns it on
    ''' first, and a movie without focus turns it straight back off in the same tick, so the focus
    ''' test wins whenever both apply.
    ''' </summary>
    Private Sub Hotkeyer_Tick(sender As System.Object, e As System.EventArgs) Handles Hotkeyer.Tick
        If Me.Visible = True Then
            Hotkeys.Enabled = True
        End If
        If CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Focused = False Then
            Hotkeys.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Turns both timers on; because Hotkeyer keeps running, it rechecks focus on its next tick and
    ''' may switch Hotkeys back off. The HotkeysOnOff setting is not written here, so the next
    ''' window starts from the saved value.
    ''' </summary>
    Private Sub EnableToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnableToolStripMenuItem.Click
        Hotkeys.Enabled = True
        Hotkeyer.Enabled = True
    End Sub
    Private Sub DisableToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DisableToolStripMenuItem.Click
        ' Stopping Hotkeyer too matters: left running, it would turn Hotkeys back on on its next
        ' tick while the window is visible.
        Hotkeys.Enabled = False
        Hotkeyer.Enabled = False
    End Sub
    Private Sub SettingsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        Settings.Visible = True
    End Sub
    ''' <summary>
    ''' Opens a page for another game with the same steps as AddToolStripMenuItem_Click; only the
    ''' page text, control name and movie differ.
    ''' </summary>
    Private Sub BouboumToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BouboumToolStripMenuItem.Click
        Dim TFM As New AxShockwaveFlash
        TabControl.TabPages.Add("Bouboum")
        TabControl.SelectTab(NextTabIndex)
        TFM.Name = "Bouboum"
        TFM.Dock = DockStyle.Fill
        TabControl.SelectedTab.Controls.Add(TFM)
        NextTabIndex = NextTabIndex + 1
        TFM.Movie = "http://bouboum.atelier801.com/ChargeurBouboum.swf"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        Light()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Quality2 = My.Settings.DefaultQuality
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoScale"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = My.Settings.DefaultAlign
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Menu = My.Settings.FlashMenu
    End Sub
    ''' <summary>
    ''' Same sequence again with its own page text, control name and movie.
    ''' </summary>
    Private Sub FortoresseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FortoresseToolStripMenuItem.Click
        Dim TFM As New AxShockwaveFlash
        TabControl.TabPages.Add("Fortoresse")
        TabControl.SelectTab(NextTabIndex)
        TFM.Name = "Fortoresse"
        TFM.Dock = DockStyle.Fill
        TabControl.SelectedTab.Controls.Add(TFM)
        NextTabIndex = NextTabIndex + 1
        TFM.Movie = "http://fortoresse.com/ChargeurFortoresse.swf"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        TabControl.SelectedTab.Select()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
        Light()
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Quality2 = My.Settings.DefaultQuality
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoScale"
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = My.Settings.DefaultAlign
        CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Menu = My.Settings.FlashMenu
    End Sub
    ''' <summary>
    ''' An empty Other setting stops the page from opening and shows a message; otherwise the
    ''' setting's text is used directly as the Movie path, followed by the same steps and saved
    ''' settings as the other game pages.
    ''' </summary>
    Private Sub OtherToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OtherToolStripMenuItem.Click
        If My.Settings.Other = "" Then
            MsgBox("A new game tab will not open if you have not yet configured this button to be able to open a Small Web Format file link, therefore you must configure it to do so in the options!")
        Else
            Dim TFM As New AxShockwaveFlash
            TabControl.TabPages.Add("Other")
            TabControl.SelectTab(NextTabIndex)
            TFM.Name = "Other"
            TFM.Dock = DockStyle.Fill
            TabControl.SelectedTab.Controls.Add(TFM)
            NextTabIndex = NextTabIndex + 1
            TFM.Movie = My.Settings.Other
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
            TabControl.SelectedTab.Select()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Select()
            Light()
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Quality2 = My.Settings.DefaultQuality
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).CtlScale = "NoScale"
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).SAlign = My.Settings.DefaultAlign
            CType(TabControl.SelectedTab.Controls(0), AxShockwaveFlash).Menu = My.Settings.FlashMenu
        End If
    End Sub
End Class
