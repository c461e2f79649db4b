<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Transformice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Transformice))
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.MenuPanel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TabsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BouboumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FortoresseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultilineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnabledToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisabledToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForumsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StretchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QualityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoLowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoHighToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HighToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TopLeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TopRightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BottomLeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BottomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BottomRightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightClickControlsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnabledToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisabledToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BorderStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideMaximizeAndMinimizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullscreenModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransparencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpaqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ScreenshotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.IRCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheeseForMiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransformiceWikiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HotkeysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MouseholeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Title = New System.Windows.Forms.Timer(Me.components)
        Me.Resource = New System.Windows.Forms.Timer(Me.components)
        Me.Hotkeys = New System.Windows.Forms.Timer(Me.components)
        Me.TabRename = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Hotkeyer = New System.Windows.Forms.Timer(Me.components)
        Me.MenuPanel.SuspendLayout()
        Me.TabRename.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.AllowDrop = True
        Me.TabControl.ContextMenuStrip = Me.MenuPanel
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Font = New System.Drawing.Font("Verdana", 6.5!)
        Me.TabControl.HotTrack = True
        Me.TabControl.ItemSize = New System.Drawing.Size(0, 12)
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.Padding = New System.Drawing.Point(0, 0)
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(844, 654)
        Me.TabControl.TabIndex = 0
        '
        'MenuPanel
        '
        Me.MenuPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.MenuPanel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuPanel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TabsToolStripMenuItem, Me.NewWindowToolStripMenuItem, Me.ForumsToolStripMenuItem1, Me.ToolStripSeparator2, Me.ToolStripMenuItem2, Me.ShowAllToolStripMenuItem, Me.StretchToolStripMenuItem, Me.FillToolStripMenuItem, Me.QualityToolStripMenuItem, Me.AlignToolStripMenuItem, Me.RightClickControlsToolStripMenuItem, Me.ToolStripSeparator3, Me.BorderStyleToolStripMenuItem, Me.FullscreenModeToolStripMenuItem, Me.TransparencyToolStripMenuItem, Me.ToolStripSeparator4, Me.ScreenshotToolStripMenuItem, Me.ToolStripSeparator5, Me.IRCToolStripMenuItem, Me.CheeseForMiceToolStripMenuItem, Me.TransformiceWikiToolStripMenuItem, Me.ToolStripSeparator6, Me.SettingsToolStripMenuItem, Me.SupportToolStripMenuItem, Me.HotkeysToolStripMenuItem, Me.ToolStripSeparator7, Me.MouseholeToolStripMenuItem})
        Me.MenuPanel.Name = "MenuPanel"
        Me.MenuPanel.ShowImageMargin = False
        Me.MenuPanel.Size = New System.Drawing.Size(163, 524)
        '
        'TabsToolStripMenuItem
        '
        Me.TabsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem, Me.CloseToolStripMenuItem, Me.BouboumToolStripMenuItem, Me.FortoresseToolStripMenuItem, Me.OtherToolStripMenuItem, Me.ForumsToolStripMenuItem, Me.MultilineToolStripMenuItem, Me.RenameToolStripMenuItem})
        Me.TabsToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.TabsToolStripMenuItem.Name = "TabsToolStripMenuItem"
        Me.TabsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.TabsToolStripMenuItem.Text = "Tabs"
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.AddToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AddToolStripMenuItem.Text = "Add"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.CloseToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'BouboumToolStripMenuItem
        '
        Me.BouboumToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.BouboumToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.BouboumToolStripMenuItem.Name = "BouboumToolStripMenuItem"
        Me.BouboumToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BouboumToolStripMenuItem.Text = "Bouboum"
        '
        'FortoresseToolStripMenuItem
        '
        Me.FortoresseToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.FortoresseToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.FortoresseToolStripMenuItem.Name = "FortoresseToolStripMenuItem"
        Me.FortoresseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FortoresseToolStripMenuItem.Text = "Fortoresse"
        '
        'ForumsToolStripMenuItem
        '
        Me.ForumsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.ForumsToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ForumsToolStripMenuItem.Name = "ForumsToolStripMenuItem"
        Me.ForumsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ForumsToolStripMenuItem.Text = "Forums"
        '
        'MultilineToolStripMenuItem
        '
        Me.MultilineToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.MultilineToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnabledToolStripMenuItem1, Me.DisabledToolStripMenuItem1})
        Me.MultilineToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.MultilineToolStripMenuItem.Name = "MultilineToolStripMenuItem"
        Me.MultilineToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MultilineToolStripMenuItem.Text = "Multiline"
        '
        'EnabledToolStripMenuItem1
        '
        Me.EnabledToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.EnabledToolStripMenuItem1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.EnabledToolStripMenuItem1.Name = "EnabledToolStripMenuItem1"
        Me.EnabledToolStripMenuItem1.Size = New System.Drawing.Size(123, 22)
        Me.EnabledToolStripMenuItem1.Text = "Enabled"
        '
        'DisabledToolStripMenuItem1
        '
        Me.DisabledToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.DisabledToolStripMenuItem1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DisabledToolStripMenuItem1.Name = "DisabledToolStripMenuItem1"
        Me.DisabledToolStripMenuItem1.Size = New System.Drawing.Size(123, 22)
        Me.DisabledToolStripMenuItem1.Text = "Disabled"
        '
        'RenameToolStripMenuItem
        '
        Me.RenameToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.RenameToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.RenameToolStripMenuItem.Name = "RenameToolStripMenuItem"
        Me.RenameToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RenameToolStripMenuItem.Text = "Rename"
        '
        'OtherToolStripMenuItem
        '
        Me.OtherToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.OtherToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.OtherToolStripMenuItem.Name = "OtherToolStripMenuItem"
        Me.OtherToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OtherToolStripMenuItem.Text = "Other"
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.NewWindowToolStripMenuItem.Text = "New Window"
        '
        'ForumsToolStripMenuItem1
        '
        Me.ForumsToolStripMenuItem1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ForumsToolStripMenuItem1.Name = "ForumsToolStripMenuItem1"
        Me.ForumsToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.ForumsToolStripMenuItem1.Text = "Forums"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(159, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuItem2.Text = "100%"
        '
        'ShowAllToolStripMenuItem
        '
        Me.ShowAllToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ShowAllToolStripMenuItem.Name = "ShowAllToolStripMenuItem"
        Me.ShowAllToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ShowAllToolStripMenuItem.Text = "Show All"
        '
        'StretchToolStripMenuItem
        '
        Me.StretchToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.StretchToolStripMenuItem.Name = "StretchToolStripMenuItem"
        Me.StretchToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.StretchToolStripMenuItem.Text = "Stretch"
        '
        'FillToolStripMenuItem
        '
        Me.FillToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.FillToolStripMenuItem.Name = "FillToolStripMenuItem"
        Me.FillToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.FillToolStripMenuItem.Text = "Fill"
        '
        'QualityToolStripMenuItem
        '
        Me.QualityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutoLowToolStripMenuItem, Me.LowToolStripMenuItem, Me.MediumToolStripMenuItem, Me.AutoHighToolStripMenuItem, Me.HighToolStripMenuItem, Me.BestToolStripMenuItem})
        Me.QualityToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.QualityToolStripMenuItem.Name = "QualityToolStripMenuItem"
        Me.QualityToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.QualityToolStripMenuItem.Text = "Quality"
        '
        'AutoLowToolStripMenuItem
        '
        Me.AutoLowToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.AutoLowToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.AutoLowToolStripMenuItem.Name = "AutoLowToolStripMenuItem"
        Me.AutoLowToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AutoLowToolStripMenuItem.Text = "Auto Low"
        '
        'LowToolStripMenuItem
        '
        Me.LowToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LowToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.LowToolStripMenuItem.Name = "LowToolStripMenuItem"
        Me.LowToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.LowToolStripMenuItem.Text = "Low"
        '
        'MediumToolStripMenuItem
        '
        Me.MediumToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.MediumToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.MediumToolStripMenuItem.Name = "MediumToolStripMenuItem"
        Me.MediumToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.MediumToolStripMenuItem.Text = "Medium"
        '
        'AutoHighToolStripMenuItem
        '
        Me.AutoHighToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.AutoHighToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.AutoHighToolStripMenuItem.Name = "AutoHighToolStripMenuItem"
        Me.AutoHighToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AutoHighToolStripMenuItem.Text = "Auto High"
        '
        'HighToolStripMenuItem
        '
        Me.HighToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.HighToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.HighToolStripMenuItem.Name = "HighToolStripMenuItem"
        Me.HighToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.HighToolStripMenuItem.Text = "High"
        '
        'BestToolStripMenuItem
        '
        Me.BestToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.BestToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.BestToolStripMenuItem.Name = "BestToolStripMenuItem"
        Me.BestToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.BestToolStripMenuItem.Text = "Best"
        '
        'AlignToolStripMenuItem
        '
        Me.AlignToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TopLeftToolStripMenuItem, Me.TopToolStripMenuItem, Me.TopRightToolStripMenuItem, Me.LeftToolStripMenuItem, Me.CenterToolStripMenuItem, Me.RightToolStripMenuItem, Me.BottomLeftToolStripMenuItem, Me.BottomToolStripMenuItem, Me.BottomRightToolStripMenuItem})
        Me.AlignToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.AlignToolStripMenuItem.Name = "AlignToolStripMenuItem"
        Me.AlignToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AlignToolStripMenuItem.Text = "Align"
        '
        'TopLeftToolStripMenuItem
        '
        Me.TopLeftToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TopLeftToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.TopLeftToolStripMenuItem.Name = "TopLeftToolStripMenuItem"
        Me.TopLeftToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.TopLeftToolStripMenuItem.Text = "Top Left"
        '
        'TopToolStripMenuItem
        '
        Me.TopToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TopToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.TopToolStripMenuItem.Name = "TopToolStripMenuItem"
        Me.TopToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.TopToolStripMenuItem.Text = "Top"
        '
        'TopRightToolStripMenuItem
        '
        Me.TopRightToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TopRightToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.TopRightToolStripMenuItem.Name = "TopRightToolStripMenuItem"
        Me.TopRightToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.TopRightToolStripMenuItem.Text = "Top Right"
        '
        'LeftToolStripMenuItem
        '
        Me.LeftToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LeftToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.LeftToolStripMenuItem.Name = "LeftToolStripMenuItem"
        Me.LeftToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.LeftToolStripMenuItem.Text = "Left"
        '
        'CenterToolStripMenuItem
        '
        Me.CenterToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.CenterToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.CenterToolStripMenuItem.Name = "CenterToolStripMenuItem"
        Me.CenterToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.CenterToolStripMenuItem.Text = "Center"
        '
        'RightToolStripMenuItem
        '
        Me.RightToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.RightToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.RightToolStripMenuItem.Name = "RightToolStripMenuItem"
        Me.RightToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.RightToolStripMenuItem.Text = "Right"
        '
        'BottomLeftToolStripMenuItem
        '
        Me.BottomLeftToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.BottomLeftToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.BottomLeftToolStripMenuItem.Name = "BottomLeftToolStripMenuItem"
        Me.BottomLeftToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.BottomLeftToolStripMenuItem.Text = "Bottom Left"
        '
        'BottomToolStripMenuItem
        '
        Me.BottomToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.BottomToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.BottomToolStripMenuItem.Name = "BottomToolStripMenuItem"
        Me.BottomToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.BottomToolStripMenuItem.Text = "Bottom"
        '
        'BottomRightToolStripMenuItem
        '
        Me.BottomRightToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.BottomRightToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.BottomRightToolStripMenuItem.Name = "BottomRightToolStripMenuItem"
        Me.BottomRightToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.BottomRightToolStripMenuItem.Text = "Bottom Right"
        '
        'RightClickControlsToolStripMenuItem
        '
        Me.RightClickControlsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnabledToolStripMenuItem, Me.DisabledToolStripMenuItem})
        Me.RightClickControlsToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.RightClickControlsToolStripMenuItem.Name = "RightClickControlsToolStripMenuItem"
        Me.RightClickControlsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.RightClickControlsToolStripMenuItem.Text = "Right Click Controls"
        '
        'EnabledToolStripMenuItem
        '
        Me.EnabledToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.EnabledToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.EnabledToolStripMenuItem.Name = "EnabledToolStripMenuItem"
        Me.EnabledToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.EnabledToolStripMenuItem.Text = "Enabled"
        '
        'DisabledToolStripMenuItem
        '
        Me.DisabledToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.DisabledToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DisabledToolStripMenuItem.Name = "DisabledToolStripMenuItem"
        Me.DisabledToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.DisabledToolStripMenuItem.Text = "Disabled"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(159, 6)
        '
        'BorderStyleToolStripMenuItem
        '
        Me.BorderStyleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FullToolStripMenuItem, Me.HideMaximizeAndMinimizeToolStripMenuItem, Me.NoneToolStripMenuItem})
        Me.BorderStyleToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.BorderStyleToolStripMenuItem.Name = "BorderStyleToolStripMenuItem"
        Me.BorderStyleToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.BorderStyleToolStripMenuItem.Text = "Border Style"
        '
        'FullToolStripMenuItem
        '
        Me.FullToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.FullToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.FullToolStripMenuItem.Name = "FullToolStripMenuItem"
        Me.FullToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.FullToolStripMenuItem.Text = "Full"
        '
        'HideMaximizeAndMinimizeToolStripMenuItem
        '
        Me.HideMaximizeAndMinimizeToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.HideMaximizeAndMinimizeToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.HideMaximizeAndMinimizeToolStripMenuItem.Name = "HideMaximizeAndMinimizeToolStripMenuItem"
        Me.HideMaximizeAndMinimizeToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.HideMaximizeAndMinimizeToolStripMenuItem.Text = "Hide Maximize and Minimize"
        '
        'NoneToolStripMenuItem
        '
        Me.NoneToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.NoneToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.NoneToolStripMenuItem.Name = "NoneToolStripMenuItem"
        Me.NoneToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.NoneToolStripMenuItem.Text = "None"
        '
        'FullscreenModeToolStripMenuItem
        '
        Me.FullscreenModeToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.FullscreenModeToolStripMenuItem.Name = "FullscreenModeToolStripMenuItem"
        Me.FullscreenModeToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.FullscreenModeToolStripMenuItem.Text = "Fullscreen Mode"
        '
        'TransparencyToolStripMenuItem
        '
        Me.TransparencyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackgroundToolStripMenuItem, Me.MiceToolStripMenuItem, Me.OpaqueToolStripMenuItem})
        Me.TransparencyToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.TransparencyToolStripMenuItem.Name = "TransparencyToolStripMenuItem"
        Me.TransparencyToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.TransparencyToolStripMenuItem.Text = """Transparency"""
        '
        'BackgroundToolStripMenuItem
        '
        Me.BackgroundToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.BackgroundToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.BackgroundToolStripMenuItem.Name = "BackgroundToolStripMenuItem"
        Me.BackgroundToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.BackgroundToolStripMenuItem.Text = "Background"
        '
        'MiceToolStripMenuItem
        '
        Me.MiceToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.MiceToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.MiceToolStripMenuItem.Name = "MiceToolStripMenuItem"
        Me.MiceToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.MiceToolStripMenuItem.Text = "Mice"
        '
        'OpaqueToolStripMenuItem
        '
        Me.OpaqueToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.OpaqueToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.OpaqueToolStripMenuItem.Name = "OpaqueToolStripMenuItem"
        Me.OpaqueToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.OpaqueToolStripMenuItem.Text = "Opaque"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(159, 6)
        '
        'ScreenshotToolStripMenuItem
        '
        Me.ScreenshotToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ScreenshotToolStripMenuItem.Name = "ScreenshotToolStripMenuItem"
        Me.ScreenshotToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ScreenshotToolStripMenuItem.Text = "Screenshot"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(159, 6)
        '
        'IRCToolStripMenuItem
        '
        Me.IRCToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.IRCToolStripMenuItem.Name = "IRCToolStripMenuItem"
        Me.IRCToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.IRCToolStripMenuItem.Text = "IRC"
        '
        'CheeseForMiceToolStripMenuItem
        '
        Me.CheeseForMiceToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.CheeseForMiceToolStripMenuItem.Name = "CheeseForMiceToolStripMenuItem"
        Me.CheeseForMiceToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CheeseForMiceToolStripMenuItem.Text = "Cheese For Mice"
        '
        'TransformiceWikiToolStripMenuItem
        '
        Me.TransformiceWikiToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.TransformiceWikiToolStripMenuItem.Name = "TransformiceWikiToolStripMenuItem"
        Me.TransformiceWikiToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.TransformiceWikiToolStripMenuItem.Text = "Transformice Wikia"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(159, 6)
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'SupportToolStripMenuItem
        '
        Me.SupportToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.SupportToolStripMenuItem.Name = "SupportToolStripMenuItem"
        Me.SupportToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.SupportToolStripMenuItem.Text = "Support"
        '
        'HotkeysToolStripMenuItem
        '
        Me.HotkeysToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnableToolStripMenuItem, Me.DisableToolStripMenuItem})
        Me.HotkeysToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.HotkeysToolStripMenuItem.Name = "HotkeysToolStripMenuItem"
        Me.HotkeysToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.HotkeysToolStripMenuItem.Text = "Hotkeys"
        '
        'EnableToolStripMenuItem
        '
        Me.EnableToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.EnableToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.EnableToolStripMenuItem.Name = "EnableToolStripMenuItem"
        Me.EnableToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.EnableToolStripMenuItem.Text = "Enable"
        '
        'DisableToolStripMenuItem
        '
        Me.DisableToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.DisableToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DisableToolStripMenuItem.Name = "DisableToolStripMenuItem"
        Me.DisableToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.DisableToolStripMenuItem.Text = "Disable"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(159, 6)
        '
        'MouseholeToolStripMenuItem
        '
        Me.MouseholeToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.MouseholeToolStripMenuItem.Name = "MouseholeToolStripMenuItem"
        Me.MouseholeToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.MouseholeToolStripMenuItem.Text = "Mousehole"
        '
        'Title
        '
        Me.Title.Enabled = True
        Me.Title.Interval = 10000
        '
        'Resource
        '
        Me.Resource.Enabled = True
        Me.Resource.Interval = 5000
        '
        'Hotkeys
        '
        Me.Hotkeys.Interval = 150
        '
        'TabRename
        '
        Me.TabRename.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabRename.BackColor = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TabRename.BackgroundImage = My.Resources.Resources.TabRenamer
        Me.TabRename.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabRename.Controls.Add(Me.Button2)
        Me.TabRename.Controls.Add(Me.Button1)
        Me.TabRename.Controls.Add(Me.TextBox1)
        Me.TabRename.Location = New System.Drawing.Point(15, 570)
        Me.TabRename.Name = "TabRename"
        Me.TabRename.Size = New System.Drawing.Size(450, 80)
        Me.TabRename.TabIndex = 2
        Me.TabRename.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(359, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(359, 43)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Rename"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 44)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(341, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Hotkeyer
        '
        Me.Hotkeyer.Interval = 1000
        '
        'Transformice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(844, 654)
        Me.ContextMenuStrip = Me.MenuPanel
        Me.Controls.Add(Me.TabRename)
        Me.Controls.Add(Me.TabControl)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Transformice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transformice+"
        Me.MenuPanel.ResumeLayout(False)
        Me.TabRename.ResumeLayout(False)
        Me.TabRename.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents MenuPanel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StretchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QualityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlignToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutoLowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoHighToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HighToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopLeftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopRightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CenterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BottomLeftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BottomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BottomRightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BorderStyleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideMaximizeAndMinimizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullscreenModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransparencyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ScreenshotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IRCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheeseForMiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransformiceWikiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MouseholeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpaqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Resources As System.Windows.Forms.Timer
    Friend WithEvents RightClickControlsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnabledToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisabledToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabRename As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Resource As System.Windows.Forms.Timer
    Friend WithEvents ForumsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Title As System.Windows.Forms.Timer
    Friend WithEvents HotkeysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hotkeyer As System.Windows.Forms.Timer
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BouboumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForumsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultilineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnabledToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisabledToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hotkeys As System.Windows.Forms.Timer
    Friend WithEvents FortoresseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
