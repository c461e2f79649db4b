''' <summary>The Settings window, and the new tabs and windows that read what it saves.</summary>
Public Class SettingsTests
    Implements IDisposable

    Private ReadOnly Main As Transformice = OpenMain()

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        ' Reset runs after the windows are closed and puts My.Settings back to its defaults, so
        ' values saved here never reach the next test.
        My.Settings.Reset()
    End Sub

    Private Function OpenSettings() As Settings
        Main.SettingsToolStripMenuItem.PerformClick()
        ' The pump lets the Settings window run Load, which fills its controls from My.Settings,
        ' before it is looked up.
        Pump(0.2)
        Return Opened(Of Settings)()
    End Function

    Private Sub AssertPlayer(movie As String, quality As String, align As String, menu As Boolean)
        ' Object arrays let one Equal compare all five values; the scale stays NoScale whatever
        ' the settings hold.
        Assert.Equal({movie, quality, "NoScale", align, CObj(menu)}, {Player(Main).Movie, Player(Main).Quality2, Player(Main).CtlScale, Player(Main).SAlign, CObj(Player(Main).Menu)})
    End Sub

    <Fact>
    Public Sub SavedSettingsGoIntoNewTabsAndNewWindows()
        Dim window = OpenSettings()
        Assert.Equal({My.Settings.DefaultQuality, My.Settings.DefaultAlign, My.Settings.Other}, {window.QualityComboBox.Text, window.AlignComboBox.Text, window.OtherTextBox.Text})
        window.HotkeysCheckBox.Checked = False
        window.QualityComboBox.SelectedItem = "Low"
        window.AlignComboBox.SelectedItem = "TL"
        window.MenuCheckBox.Checked = False
        window.OtherTextBox.Text = "http://localhost/other.swf"
        window.SaveButton.PerformClick()
        ' Read back from the saved file, as after a restart.
        My.Settings.Reload()
        ' New tabs read the reloaded values: quality Low, align TL, menu off.
        Main.AddToolStripMenuItem.PerformClick()
        AssertPlayer(GameMovie, "Low", "TL", False)
        Main.OtherToolStripMenuItem.PerformClick()
        ' The Other item opens a tab titled Other that plays the saved link.
        Assert.Equal("Other", Main.TabControl.SelectedTab.Text)
        AssertPlayer("http://localhost/other.swf", "Low", "TL", False)
        Main.NewWindowToolStripMenuItem.PerformClick()
        Dim other As Transformice = Application.OpenForms.OfType(Of Transformice)().Single(Function(form) form IsNot Main)
        ' With hotkeys saved off, neither timer of a new window runs; Or evaluates both operands.
        Assert.False(other.Hotkeys.Enabled Or other.Hotkeyer.Enabled)
        window.Close()
        ' The old window is closed first so that Opened finds the reopened one, which must load
        ' the saved false.
        Assert.False(OpenSettings().HotkeysCheckBox.Checked)
    End Sub

    <Fact>
    Public Sub OtherWithNoLinkShowsItsMessageAndOpensNoTab()
        OpenSettings().OtherTextBox.Text = ""
        Opened(Of Settings)().SaveButton.PerformClick()
        Dim message As Form = Nothing
        ' The empty-link message is modal and blocks PerformClick; this WinForms timer ticks
        ' inside that modal loop, closes the first modal form it finds and stops.
        Dim closer As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    message = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Modal)
                                    If message IsNot Nothing Then message.Close() : closer.Stop()
                                End Sub
        Main.OtherToolStripMenuItem.PerformClick()
        closer.Dispose()
        ' A found message proves the dialog appeared, and the tabs show nothing new opened.
        Assert.NotNull(message)
        Assert.Equal({"Right Click Me"}, TabTexts(Main))
    End Sub
End Class
