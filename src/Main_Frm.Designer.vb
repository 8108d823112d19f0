Partial Class Main_Frm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Frm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Dates")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Yearly Events")
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MinimizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RenameDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.UseCurrentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.FullModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CompactModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.FullScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.CurrentDateTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.TwoPointsDifferenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.UpdateStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Saved_Desc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Saved_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Saved_Time = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CountUpDown = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UpdateBtm = New System.Windows.Forms.Button
        Me.DeleteBtm = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Years_lbl = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.MilSecs_Lbl = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Secs_Lbl = New System.Windows.Forms.Label
        Me.Mins_Lbl = New System.Windows.Forms.Label
        Me.Hours_Lbl = New System.Windows.Forms.Label
        Me.Days_Lbl = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.DateTreeView = New System.Windows.Forms.TreeView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Previous_Cmd_2 = New System.Windows.Forms.Button
        Me.Full_Scr_Cmd_2 = New System.Windows.Forms.Button
        Me.View_Mode_Cmd_2 = New System.Windows.Forms.Button
        Me.Stop_Cmd_2 = New System.Windows.Forms.Button
        Me.Next_Cmd_2 = New System.Windows.Forms.Button
        Me.Start_Cmd_2 = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Use_Curr_Btm = New System.Windows.Forms.Button
        Me.SaveDate_Btm = New System.Windows.Forms.Button
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Rename_Btm = New System.Windows.Forms.Button
        Me.Display_Lbl = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Total_Mins_Lbl = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Total_Hours_Lbl = New System.Windows.Forms.Label
        Me.Total_Secs_Lbl = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Total_Years_Lbl = New System.Windows.Forms.Label
        Me.Total_Days_Lbl = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Ticker_Lbl = New System.Windows.Forms.Label
        Me.Previous_Cmd = New System.Windows.Forms.Button
        Me.Full_Scr_Cmd = New System.Windows.Forms.Button
        Me.View_Mode_Cmd = New System.Windows.Forms.Button
        Me.Stop_Cmd = New System.Windows.Forms.Button
        Me.Next_Cmd = New System.Windows.Forms.Button
        Me.Start_Cmd = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Zoom_Btm = New System.Windows.Forms.Button
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExitFullScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UpdateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RenameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ToolStripMenuItem1, Me.ViewMenu, Me.ToolsMenu, Me.WindowsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(829, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.NewToolStripMenuItem, Me.MinimizeToolStripMenuItem, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.FileMenu.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(37, 20)
        Me.FileMenu.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        Me.OpenToolStripMenuItem.Visible = False
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        Me.NewToolStripMenuItem.Visible = False
        '
        'MinimizeToolStripMenuItem
        '
        Me.MinimizeToolStripMenuItem.Name = "MinimizeToolStripMenuItem"
        Me.MinimizeToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.MinimizeToolStripMenuItem.Text = "&Minimize"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(143, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RenameDateToolStripMenuItem, Me.ToolStripSeparator12, Me.UpdateToolStripMenuItem, Me.SaveToolStripMenuItem1, Me.UseCurrentToolStripMenuItem, Me.ToolStripSeparator13, Me.DeleteToolStripMenuItem})
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(39, 20)
        Me.ToolStripMenuItem1.Text = "&Edit"
        '
        'RenameDateToolStripMenuItem
        '
        Me.RenameDateToolStripMenuItem.Name = "RenameDateToolStripMenuItem"
        Me.RenameDateToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.RenameDateToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.RenameDateToolStripMenuItem.Text = "Rename"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(175, 6)
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Image = CType(resources.GetObject("UpdateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.UpdateToolStripMenuItem.Text = "&Update"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Image = CType(resources.GetObject("SaveToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.SaveToolStripMenuItem1.Text = "&Save"
        '
        'UseCurrentToolStripMenuItem
        '
        Me.UseCurrentToolStripMenuItem.Image = CType(resources.GetObject("UseCurrentToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UseCurrentToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.UseCurrentToolStripMenuItem.Name = "UseCurrentToolStripMenuItem"
        Me.UseCurrentToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UseCurrentToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.UseCurrentToolStripMenuItem.Text = "&Use Current"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(175, 6)
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Image = CType(resources.GetObject("DeleteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.DeleteToolStripMenuItem.Text = "&Delete"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FullModeToolStripMenuItem, Me.CompactModeToolStripMenuItem, Me.ToolStripSeparator10, Me.FullScreenToolStripMenuItem, Me.ToolStripSeparator11, Me.CurrentDateTimeToolStripMenuItem})
        Me.ViewMenu.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(44, 20)
        Me.ViewMenu.Text = "&View"
        '
        'FullModeToolStripMenuItem
        '
        Me.FullModeToolStripMenuItem.Checked = True
        Me.FullModeToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.FullModeToolStripMenuItem.Name = "FullModeToolStripMenuItem"
        Me.FullModeToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.FullModeToolStripMenuItem.Text = "Full Mode"
        '
        'CompactModeToolStripMenuItem
        '
        Me.CompactModeToolStripMenuItem.Name = "CompactModeToolStripMenuItem"
        Me.CompactModeToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.CompactModeToolStripMenuItem.Text = "Compact Mode"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(170, 6)
        '
        'FullScreenToolStripMenuItem
        '
        Me.FullScreenToolStripMenuItem.Name = "FullScreenToolStripMenuItem"
        Me.FullScreenToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.FullScreenToolStripMenuItem.Text = "Full Screen"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(170, 6)
        Me.ToolStripSeparator11.Visible = False
        '
        'CurrentDateTimeToolStripMenuItem
        '
        Me.CurrentDateTimeToolStripMenuItem.Name = "CurrentDateTimeToolStripMenuItem"
        Me.CurrentDateTimeToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.CurrentDateTimeToolStripMenuItem.Text = "Current Date/Time"
        Me.CurrentDateTimeToolStripMenuItem.Visible = False
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TwoPointsDifferenceToolStripMenuItem, Me.ToolStripSeparator9, Me.OptionsToolStripMenuItem})
        Me.ToolsMenu.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(48, 20)
        Me.ToolsMenu.Text = "&Tools"
        '
        'TwoPointsDifferenceToolStripMenuItem
        '
        Me.TwoPointsDifferenceToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.TwoPointsDifferenceToolStripMenuItem.Name = "TwoPointsDifferenceToolStripMenuItem"
        Me.TwoPointsDifferenceToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.TwoPointsDifferenceToolStripMenuItem.Text = "Two Points Difference"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripSeparator9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(187, 6)
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWindowToolStripMenuItem, Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.CloseAllToolStripMenuItem, Me.ArrangeIconsToolStripMenuItem})
        Me.WindowsMenu.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(68, 20)
        Me.WindowsMenu.Text = "&Windows"
        Me.WindowsMenu.Visible = False
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.NewWindowToolStripMenuItem.Text = "&New Window"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.CascadeToolStripMenuItem.Text = "&Cascade"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.TileVerticalToolStripMenuItem.Text = "Tile &Vertical"
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.TileHorizontalToolStripMenuItem.Text = "Tile &Horizontal"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&lose All"
        '
        'ArrangeIconsToolStripMenuItem
        '
        Me.ArrangeIconsToolStripMenuItem.Name = "ArrangeIconsToolStripMenuItem"
        Me.ArrangeIconsToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ArrangeIconsToolStripMenuItem.Text = "&Arrange Icons"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem})
        Me.HelpMenu.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(44, 20)
        Me.HelpMenu.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.IndexToolStripMenuItem.Text = "&Index"
        Me.IndexToolStripMenuItem.Visible = False
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Image = CType(resources.GetObject("SearchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SearchToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        Me.SearchToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(138, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'ToolStrip
        '
        Me.ToolStrip.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripButton, Me.ToolStripSeparator1, Me.DeleteToolStripButton, Me.SaveToolStripButton, Me.UpdateStripButton, Me.ToolStripSeparator2, Me.HelpToolStripButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(829, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "Open"
        Me.OpenToolStripButton.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'DeleteToolStripButton
        '
        Me.DeleteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteToolStripButton.Image = CType(resources.GetObject("DeleteToolStripButton.Image"), System.Drawing.Image)
        Me.DeleteToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.DeleteToolStripButton.Name = "DeleteToolStripButton"
        Me.DeleteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.DeleteToolStripButton.Text = "Delete"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "Save"
        '
        'UpdateStripButton
        '
        Me.UpdateStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UpdateStripButton.Image = CType(resources.GetObject("UpdateStripButton.Image"), System.Drawing.Image)
        Me.UpdateStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UpdateStripButton.Name = "UpdateStripButton"
        Me.UpdateStripButton.Size = New System.Drawing.Size(23, 22)
        Me.UpdateStripButton.Text = "Update"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "Help"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 599)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(829, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        Me.StatusStrip.Visible = False
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(39, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Lavender
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.DataGridView1)
        Me.Panel4.Location = New System.Drawing.Point(233, -1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(596, 372)
        Me.Panel4.TabIndex = 9
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.HighlightText
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.ColumnHeadersHeight = 20
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Saved_Desc, Me.Saved_Date, Me.Saved_Time, Me.CountUpDown})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.HighlightText
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DataGridView1.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.DataGridView1.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView1.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(594, 370)
        Me.DataGridView1.TabIndex = 1
        '
        'Saved_Desc
        '
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Lime
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Navy
        Me.Saved_Desc.DefaultCellStyle = DataGridViewCellStyle2
        Me.Saved_Desc.Frozen = True
        Me.Saved_Desc.HeaderText = "Description"
        Me.Saved_Desc.MaxInputLength = 100
        Me.Saved_Desc.Name = "Saved_Desc"
        Me.Saved_Desc.Width = 375
        '
        'Saved_Date
        '
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Lime
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Navy
        Me.Saved_Date.DefaultCellStyle = DataGridViewCellStyle3
        Me.Saved_Date.Frozen = True
        Me.Saved_Date.HeaderText = "Date"
        Me.Saved_Date.Name = "Saved_Date"
        Me.Saved_Date.ReadOnly = True
        '
        'Saved_Time
        '
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Lime
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Navy
        Me.Saved_Time.DefaultCellStyle = DataGridViewCellStyle4
        Me.Saved_Time.Frozen = True
        Me.Saved_Time.HeaderText = "Time"
        Me.Saved_Time.Name = "Saved_Time"
        Me.Saved_Time.ReadOnly = True
        '
        'CountUpDown
        '
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Lime
        Me.CountUpDown.DefaultCellStyle = DataGridViewCellStyle5
        Me.CountUpDown.Frozen = True
        Me.CountUpDown.HeaderText = "Count Up/Down"
        Me.CountUpDown.Name = "CountUpDown"
        Me.CountUpDown.ReadOnly = True
        Me.CountUpDown.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CountUpDown.Visible = False
        '
        'UpdateBtm
        '
        Me.UpdateBtm.AutoSize = True
        Me.UpdateBtm.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.UpdateBtm.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.UpdateBtm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdateBtm.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UpdateBtm.Location = New System.Drawing.Point(430, 20)
        Me.UpdateBtm.Name = "UpdateBtm"
        Me.UpdateBtm.Size = New System.Drawing.Size(80, 25)
        Me.UpdateBtm.TabIndex = 10
        Me.UpdateBtm.Text = "&Update Date"
        Me.UpdateBtm.UseVisualStyleBackColor = False
        '
        'DeleteBtm
        '
        Me.DeleteBtm.AutoSize = True
        Me.DeleteBtm.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.DeleteBtm.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.DeleteBtm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtm.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.DeleteBtm.Location = New System.Drawing.Point(520, 20)
        Me.DeleteBtm.Name = "DeleteBtm"
        Me.DeleteBtm.Size = New System.Drawing.Size(62, 25)
        Me.DeleteBtm.TabIndex = 11
        Me.DeleteBtm.Text = "&Delete"
        Me.DeleteBtm.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Years_lbl)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.MilSecs_Lbl)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Secs_Lbl)
        Me.Panel1.Controls.Add(Me.Mins_Lbl)
        Me.Panel1.Controls.Add(Me.Hours_Lbl)
        Me.Panel1.Controls.Add(Me.Days_Lbl)
        Me.Panel1.Location = New System.Drawing.Point(147, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(355, 57)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(18, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Days"
        Me.Label1.Visible = False
        '
        'Years_lbl
        '
        Me.Years_lbl.BackColor = System.Drawing.Color.LavenderBlush
        Me.Years_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Years_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Years_lbl.ForeColor = System.Drawing.Color.White
        Me.Years_lbl.Location = New System.Drawing.Point(3, 0)
        Me.Years_lbl.Name = "Years_lbl"
        Me.Years_lbl.Size = New System.Drawing.Size(64, 20)
        Me.Years_lbl.TabIndex = 13
        Me.Years_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Years_lbl.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(311, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "M.S."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(255, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Secs"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(179, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Mins"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(103, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Hours"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(28, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Days"
        '
        'MilSecs_Lbl
        '
        Me.MilSecs_Lbl.BackColor = System.Drawing.Color.LavenderBlush
        Me.MilSecs_Lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MilSecs_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MilSecs_Lbl.ForeColor = System.Drawing.Color.White
        Me.MilSecs_Lbl.Location = New System.Drawing.Point(307, 14)
        Me.MilSecs_Lbl.Name = "MilSecs_Lbl"
        Me.MilSecs_Lbl.Size = New System.Drawing.Size(31, 20)
        Me.MilSecs_Lbl.TabIndex = 6
        Me.MilSecs_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(297, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(10, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = ":"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Secs_Lbl
        '
        Me.Secs_Lbl.BackColor = System.Drawing.Color.LavenderBlush
        Me.Secs_Lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Secs_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Secs_Lbl.ForeColor = System.Drawing.Color.White
        Me.Secs_Lbl.Location = New System.Drawing.Point(237, 14)
        Me.Secs_Lbl.Name = "Secs_Lbl"
        Me.Secs_Lbl.Size = New System.Drawing.Size(64, 20)
        Me.Secs_Lbl.TabIndex = 4
        Me.Secs_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mins_Lbl
        '
        Me.Mins_Lbl.BackColor = System.Drawing.Color.LavenderBlush
        Me.Mins_Lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mins_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mins_Lbl.ForeColor = System.Drawing.Color.White
        Me.Mins_Lbl.Location = New System.Drawing.Point(162, 14)
        Me.Mins_Lbl.Name = "Mins_Lbl"
        Me.Mins_Lbl.Size = New System.Drawing.Size(64, 20)
        Me.Mins_Lbl.TabIndex = 3
        Me.Mins_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hours_Lbl
        '
        Me.Hours_Lbl.BackColor = System.Drawing.Color.LavenderBlush
        Me.Hours_Lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Hours_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours_Lbl.ForeColor = System.Drawing.Color.White
        Me.Hours_Lbl.Location = New System.Drawing.Point(87, 14)
        Me.Hours_Lbl.Name = "Hours_Lbl"
        Me.Hours_Lbl.Size = New System.Drawing.Size(64, 20)
        Me.Hours_Lbl.TabIndex = 2
        Me.Hours_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Days_Lbl
        '
        Me.Days_Lbl.BackColor = System.Drawing.Color.LavenderBlush
        Me.Days_Lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Days_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Days_Lbl.ForeColor = System.Drawing.Color.White
        Me.Days_Lbl.Location = New System.Drawing.Point(13, 14)
        Me.Days_Lbl.Name = "Days_Lbl"
        Me.Days_Lbl.Size = New System.Drawing.Size(64, 20)
        Me.Days_Lbl.TabIndex = 1
        Me.Days_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Timer4
        '
        Me.Timer4.Interval = 75
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'Timer6
        '
        Me.Timer6.Interval = 250
        '
        'Timer7
        '
        Me.Timer7.Interval = 1000
        '
        'DateTreeView
        '
        Me.DateTreeView.BackColor = System.Drawing.SystemColors.HighlightText
        Me.DateTreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DateTreeView.ImageIndex = 0
        Me.DateTreeView.ImageList = Me.ImageList1
        Me.DateTreeView.Location = New System.Drawing.Point(0, 0)
        Me.DateTreeView.Name = "DateTreeView"
        TreeNode1.ImageKey = "(default)"
        TreeNode1.Name = "Dates"
        TreeNode1.SelectedImageIndex = 0
        TreeNode1.Tag = "SD-0-0-0-1"
        TreeNode1.Text = "Dates"
        TreeNode2.ImageKey = "(default)"
        TreeNode2.Name = "Node1"
        TreeNode2.SelectedImageKey = "59-Time-Machine.ico"
        TreeNode2.Tag = "MD-0-0-0-1"
        TreeNode2.Text = "Yearly Events"
        Me.DateTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2})
        Me.DateTreeView.SelectedImageKey = "59-Time-Machine.ico"
        Me.HelpProvider1.SetShowHelp(Me.DateTreeView, True)
        Me.DateTreeView.ShowLines = False
        Me.DateTreeView.ShowNodeToolTips = True
        Me.DateTreeView.Size = New System.Drawing.Size(233, 208)
        Me.DateTreeView.TabIndex = 2
        Me.DateTreeView.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "59-Time-Machine.ico")
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel9)
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Location = New System.Drawing.Point(234, 421)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(594, 92)
        Me.Panel3.TabIndex = 11
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Panel9.Controls.Add(Me.Label8)
        Me.Panel9.Controls.Add(Me.Previous_Cmd_2)
        Me.Panel9.Controls.Add(Me.Full_Scr_Cmd_2)
        Me.Panel9.Controls.Add(Me.View_Mode_Cmd_2)
        Me.Panel9.Controls.Add(Me.Stop_Cmd_2)
        Me.Panel9.Controls.Add(Me.Next_Cmd_2)
        Me.Panel9.Controls.Add(Me.Start_Cmd_2)
        Me.Panel9.Location = New System.Drawing.Point(147, 75)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(355, 40)
        Me.Panel9.TabIndex = 15
        Me.Panel9.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Visible = False
        '
        'Previous_Cmd_2
        '
        Me.Previous_Cmd_2.FlatAppearance.BorderSize = 0
        Me.Previous_Cmd_2.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.Previous_Cmd_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Previous_Cmd_2.Image = CType(resources.GetObject("Previous_Cmd_2.Image"), System.Drawing.Image)
        Me.Previous_Cmd_2.Location = New System.Drawing.Point(146, 3)
        Me.Previous_Cmd_2.Name = "Previous_Cmd_2"
        Me.Previous_Cmd_2.Size = New System.Drawing.Size(30, 30)
        Me.Previous_Cmd_2.TabIndex = 5
        Me.Previous_Cmd_2.UseVisualStyleBackColor = True
        '
        'Full_Scr_Cmd_2
        '
        Me.Full_Scr_Cmd_2.FlatAppearance.BorderSize = 0
        Me.Full_Scr_Cmd_2.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.Full_Scr_Cmd_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Full_Scr_Cmd_2.Image = CType(resources.GetObject("Full_Scr_Cmd_2.Image"), System.Drawing.Image)
        Me.Full_Scr_Cmd_2.Location = New System.Drawing.Point(318, 2)
        Me.Full_Scr_Cmd_2.Name = "Full_Scr_Cmd_2"
        Me.Full_Scr_Cmd_2.Size = New System.Drawing.Size(30, 30)
        Me.Full_Scr_Cmd_2.TabIndex = 4
        Me.Full_Scr_Cmd_2.UseVisualStyleBackColor = True
        '
        'View_Mode_Cmd_2
        '
        Me.View_Mode_Cmd_2.FlatAppearance.BorderSize = 0
        Me.View_Mode_Cmd_2.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.View_Mode_Cmd_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.View_Mode_Cmd_2.Image = CType(resources.GetObject("View_Mode_Cmd_2.Image"), System.Drawing.Image)
        Me.View_Mode_Cmd_2.Location = New System.Drawing.Point(286, 3)
        Me.View_Mode_Cmd_2.Name = "View_Mode_Cmd_2"
        Me.View_Mode_Cmd_2.Size = New System.Drawing.Size(30, 30)
        Me.View_Mode_Cmd_2.TabIndex = 3
        Me.View_Mode_Cmd_2.UseVisualStyleBackColor = True
        '
        'Stop_Cmd_2
        '
        Me.Stop_Cmd_2.FlatAppearance.BorderSize = 0
        Me.Stop_Cmd_2.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.Stop_Cmd_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Stop_Cmd_2.Image = CType(resources.GetObject("Stop_Cmd_2.Image"), System.Drawing.Image)
        Me.Stop_Cmd_2.Location = New System.Drawing.Point(103, 3)
        Me.Stop_Cmd_2.Name = "Stop_Cmd_2"
        Me.Stop_Cmd_2.Size = New System.Drawing.Size(30, 30)
        Me.Stop_Cmd_2.TabIndex = 2
        Me.Stop_Cmd_2.UseVisualStyleBackColor = True
        '
        'Next_Cmd_2
        '
        Me.Next_Cmd_2.FlatAppearance.BorderSize = 0
        Me.Next_Cmd_2.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.Next_Cmd_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Next_Cmd_2.Image = CType(resources.GetObject("Next_Cmd_2.Image"), System.Drawing.Image)
        Me.Next_Cmd_2.Location = New System.Drawing.Point(228, 3)
        Me.Next_Cmd_2.Name = "Next_Cmd_2"
        Me.Next_Cmd_2.Size = New System.Drawing.Size(30, 30)
        Me.Next_Cmd_2.TabIndex = 1
        Me.Next_Cmd_2.UseVisualStyleBackColor = True
        '
        'Start_Cmd_2
        '
        Me.Start_Cmd_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Start_Cmd_2.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.Start_Cmd_2.FlatAppearance.BorderSize = 0
        Me.Start_Cmd_2.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.Start_Cmd_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Start_Cmd_2.Image = CType(resources.GetObject("Start_Cmd_2.Image"), System.Drawing.Image)
        Me.Start_Cmd_2.Location = New System.Drawing.Point(187, 3)
        Me.Start_Cmd_2.Name = "Start_Cmd_2"
        Me.Start_Cmd_2.Size = New System.Drawing.Size(30, 30)
        Me.Start_Cmd_2.TabIndex = 1
        Me.Start_Cmd_2.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.DateTreeView)
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(233, 208)
        Me.Panel5.TabIndex = 13
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.GroupBox3)
        Me.Panel6.Controls.Add(Me.SaveDate_Btm)
        Me.Panel6.Controls.Add(Me.MonthCalendar1)
        Me.Panel6.Controls.Add(Me.DateTimePicker1)
        Me.Panel6.Location = New System.Drawing.Point(-1, 207)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(234, 281)
        Me.Panel6.TabIndex = 14
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox3.Controls.Add(Me.Use_Curr_Btm)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(8, 197)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(216, 76)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Current"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CustomFormat = "M/d/yyyy"
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(12, 19)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(92, 20)
        Me.DateTimePicker3.TabIndex = 6
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker2.Location = New System.Drawing.Point(113, 20)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(94, 20)
        Me.DateTimePicker2.TabIndex = 7
        '
        'Use_Curr_Btm
        '
        Me.Use_Curr_Btm.AutoSize = True
        Me.Use_Curr_Btm.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.Use_Curr_Btm.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.Use_Curr_Btm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Use_Curr_Btm.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Use_Curr_Btm.Location = New System.Drawing.Point(70, 44)
        Me.Use_Curr_Btm.Name = "Use_Curr_Btm"
        Me.Use_Curr_Btm.Size = New System.Drawing.Size(81, 25)
        Me.Use_Curr_Btm.TabIndex = 8
        Me.Use_Curr_Btm.Text = "S&ave Current"
        Me.Use_Curr_Btm.UseVisualStyleBackColor = False
        '
        'SaveDate_Btm
        '
        Me.SaveDate_Btm.AutoSize = True
        Me.SaveDate_Btm.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.SaveDate_Btm.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.SaveDate_Btm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveDate_Btm.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.SaveDate_Btm.Location = New System.Drawing.Point(145, 170)
        Me.SaveDate_Btm.Name = "SaveDate_Btm"
        Me.SaveDate_Btm.Size = New System.Drawing.Size(70, 27)
        Me.SaveDate_Btm.TabIndex = 5
        Me.SaveDate_Btm.Text = "&Save"
        Me.SaveDate_Btm.UseVisualStyleBackColor = False
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.ForeColor = System.Drawing.Color.Red
        Me.MonthCalendar1.Location = New System.Drawing.Point(2, 2)
        Me.MonthCalendar1.MaxDate = New Date(2200, 12, 31, 0, 0, 0, 0)
        Me.MonthCalendar1.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 3
        Me.MonthCalendar1.TitleBackColor = System.Drawing.Color.Red
        Me.MonthCalendar1.TrailingForeColor = System.Drawing.Color.Yellow
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker1.Location = New System.Drawing.Point(12, 172)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(94, 20)
        Me.DateTimePicker1.TabIndex = 4
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Lavender
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Rename_Btm)
        Me.Panel7.Controls.Add(Me.Display_Lbl)
        Me.Panel7.Controls.Add(Me.UpdateBtm)
        Me.Panel7.Controls.Add(Me.DeleteBtm)
        Me.Panel7.Location = New System.Drawing.Point(234, 369)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(594, 51)
        Me.Panel7.TabIndex = 85
        '
        'Rename_Btm
        '
        Me.Rename_Btm.AutoSize = True
        Me.Rename_Btm.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Rename_Btm.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.Rename_Btm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rename_Btm.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Rename_Btm.Location = New System.Drawing.Point(360, 20)
        Me.Rename_Btm.Name = "Rename_Btm"
        Me.Rename_Btm.Size = New System.Drawing.Size(59, 25)
        Me.Rename_Btm.TabIndex = 9
        Me.Rename_Btm.Text = "&Rename"
        Me.Rename_Btm.UseVisualStyleBackColor = False
        '
        'Display_Lbl
        '
        Me.Display_Lbl.AutoSize = True
        Me.Display_Lbl.BackColor = System.Drawing.Color.Lavender
        Me.Display_Lbl.Location = New System.Drawing.Point(6, 5)
        Me.Display_Lbl.Name = "Display_Lbl"
        Me.Display_Lbl.Size = New System.Drawing.Size(0, 13)
        Me.Display_Lbl.TabIndex = 88
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Total_Mins_Lbl)
        Me.Panel8.Controls.Add(Me.Label20)
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Controls.Add(Me.Label22)
        Me.Panel8.Controls.Add(Me.Total_Hours_Lbl)
        Me.Panel8.Controls.Add(Me.Total_Secs_Lbl)
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Controls.Add(Me.Total_Years_Lbl)
        Me.Panel8.Controls.Add(Me.Total_Days_Lbl)
        Me.Panel8.Controls.Add(Me.Label18)
        Me.Panel8.Location = New System.Drawing.Point(-1, 487)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(234, 84)
        Me.Panel8.TabIndex = 87
        '
        'Total_Mins_Lbl
        '
        Me.Total_Mins_Lbl.Location = New System.Drawing.Point(60, 52)
        Me.Total_Mins_Lbl.Name = "Total_Mins_Lbl"
        Me.Total_Mins_Lbl.Size = New System.Drawing.Size(165, 13)
        Me.Total_Mins_Lbl.TabIndex = 9
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(7, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Years:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Minutes:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(7, 67)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Seconds:"
        '
        'Total_Hours_Lbl
        '
        Me.Total_Hours_Lbl.Location = New System.Drawing.Point(60, 36)
        Me.Total_Hours_Lbl.Name = "Total_Hours_Lbl"
        Me.Total_Hours_Lbl.Size = New System.Drawing.Size(165, 13)
        Me.Total_Hours_Lbl.TabIndex = 7
        '
        'Total_Secs_Lbl
        '
        Me.Total_Secs_Lbl.Location = New System.Drawing.Point(60, 67)
        Me.Total_Secs_Lbl.Name = "Total_Secs_Lbl"
        Me.Total_Secs_Lbl.Size = New System.Drawing.Size(165, 13)
        Me.Total_Secs_Lbl.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Hours:"
        '
        'Total_Years_Lbl
        '
        Me.Total_Years_Lbl.Location = New System.Drawing.Point(60, 3)
        Me.Total_Years_Lbl.Name = "Total_Years_Lbl"
        Me.Total_Years_Lbl.Size = New System.Drawing.Size(165, 13)
        Me.Total_Years_Lbl.TabIndex = 3
        '
        'Total_Days_Lbl
        '
        Me.Total_Days_Lbl.Location = New System.Drawing.Point(60, 19)
        Me.Total_Days_Lbl.Name = "Total_Days_Lbl"
        Me.Total_Days_Lbl.Size = New System.Drawing.Size(165, 13)
        Me.Total_Days_Lbl.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 19)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 13)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Days:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Panel2.Controls.Add(Me.Ticker_Lbl)
        Me.Panel2.Controls.Add(Me.Previous_Cmd)
        Me.Panel2.Controls.Add(Me.Full_Scr_Cmd)
        Me.Panel2.Controls.Add(Me.View_Mode_Cmd)
        Me.Panel2.Controls.Add(Me.Stop_Cmd)
        Me.Panel2.Controls.Add(Me.Next_Cmd)
        Me.Panel2.Controls.Add(Me.Start_Cmd)
        Me.Panel2.Location = New System.Drawing.Point(233, 514)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(610, 61)
        Me.Panel2.TabIndex = 14
        '
        'Ticker_Lbl
        '
        Me.Ticker_Lbl.BackColor = System.Drawing.Color.Transparent
        Me.Ticker_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ticker_Lbl.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Ticker_Lbl.Location = New System.Drawing.Point(7, 4)
        Me.Ticker_Lbl.Name = "Ticker_Lbl"
        Me.Ticker_Lbl.Size = New System.Drawing.Size(452, 15)
        Me.Ticker_Lbl.TabIndex = 16
        Me.Ticker_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Previous_Cmd
        '
        Me.Previous_Cmd.FlatAppearance.BorderSize = 0
        Me.Previous_Cmd.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.Previous_Cmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Previous_Cmd.Image = CType(resources.GetObject("Previous_Cmd.Image"), System.Drawing.Image)
        Me.Previous_Cmd.Location = New System.Drawing.Point(256, 17)
        Me.Previous_Cmd.Name = "Previous_Cmd"
        Me.Previous_Cmd.Size = New System.Drawing.Size(35, 35)
        Me.Previous_Cmd.TabIndex = 10
        Me.Previous_Cmd.UseVisualStyleBackColor = True
        '
        'Full_Scr_Cmd
        '
        Me.Full_Scr_Cmd.FlatAppearance.BorderSize = 0
        Me.Full_Scr_Cmd.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.Full_Scr_Cmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Full_Scr_Cmd.Image = CType(resources.GetObject("Full_Scr_Cmd.Image"), System.Drawing.Image)
        Me.Full_Scr_Cmd.Location = New System.Drawing.Point(557, 15)
        Me.Full_Scr_Cmd.Name = "Full_Scr_Cmd"
        Me.Full_Scr_Cmd.Size = New System.Drawing.Size(35, 35)
        Me.Full_Scr_Cmd.TabIndex = 4
        Me.Full_Scr_Cmd.UseVisualStyleBackColor = True
        '
        'View_Mode_Cmd
        '
        Me.View_Mode_Cmd.FlatAppearance.BorderSize = 0
        Me.View_Mode_Cmd.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.View_Mode_Cmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.View_Mode_Cmd.Image = CType(resources.GetObject("View_Mode_Cmd.Image"), System.Drawing.Image)
        Me.View_Mode_Cmd.Location = New System.Drawing.Point(521, 16)
        Me.View_Mode_Cmd.Name = "View_Mode_Cmd"
        Me.View_Mode_Cmd.Size = New System.Drawing.Size(35, 35)
        Me.View_Mode_Cmd.TabIndex = 3
        Me.View_Mode_Cmd.UseVisualStyleBackColor = True
        '
        'Stop_Cmd
        '
        Me.Stop_Cmd.FlatAppearance.BorderSize = 0
        Me.Stop_Cmd.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.Stop_Cmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Stop_Cmd.Image = CType(resources.GetObject("Stop_Cmd.Image"), System.Drawing.Image)
        Me.Stop_Cmd.Location = New System.Drawing.Point(206, 17)
        Me.Stop_Cmd.Name = "Stop_Cmd"
        Me.Stop_Cmd.Size = New System.Drawing.Size(35, 35)
        Me.Stop_Cmd.TabIndex = 11
        Me.Stop_Cmd.UseVisualStyleBackColor = True
        '
        'Next_Cmd
        '
        Me.Next_Cmd.FlatAppearance.BorderSize = 0
        Me.Next_Cmd.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.Next_Cmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Next_Cmd.Image = CType(resources.GetObject("Next_Cmd.Image"), System.Drawing.Image)
        Me.Next_Cmd.Location = New System.Drawing.Point(352, 17)
        Me.Next_Cmd.Name = "Next_Cmd"
        Me.Next_Cmd.Size = New System.Drawing.Size(35, 35)
        Me.Next_Cmd.TabIndex = 9
        Me.Next_Cmd.UseVisualStyleBackColor = True
        '
        'Start_Cmd
        '
        Me.Start_Cmd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Start_Cmd.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.Start_Cmd.FlatAppearance.BorderSize = 0
        Me.Start_Cmd.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.Start_Cmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Start_Cmd.Image = CType(resources.GetObject("Start_Cmd.Image"), System.Drawing.Image)
        Me.Start_Cmd.Location = New System.Drawing.Point(304, 17)
        Me.Start_Cmd.Name = "Start_Cmd"
        Me.Start_Cmd.Size = New System.Drawing.Size(35, 35)
        Me.Start_Cmd.TabIndex = 2
        Me.Start_Cmd.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel5)
        Me.Panel10.Controls.Add(Me.Panel8)
        Me.Panel10.Controls.Add(Me.Panel6)
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(233, 570)
        Me.Panel10.TabIndex = 4
        '
        'Timer8
        '
        Me.Timer8.Interval = 1000
        '
        'Timer9
        '
        Me.Timer9.Interval = 1000
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Lavender
        Me.Panel11.Controls.Add(Me.Zoom_Btm)
        Me.Panel11.Controls.Add(Me.Panel7)
        Me.Panel11.Controls.Add(Me.Panel2)
        Me.Panel11.Controls.Add(Me.Panel10)
        Me.Panel11.Controls.Add(Me.Panel4)
        Me.Panel11.Controls.Add(Me.Panel3)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 49)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(829, 572)
        Me.Panel11.TabIndex = 2
        Me.Panel11.TabStop = True
        '
        'Zoom_Btm
        '
        Me.Zoom_Btm.BackColor = System.Drawing.Color.Transparent
        Me.Zoom_Btm.FlatAppearance.BorderSize = 0
        Me.Zoom_Btm.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.Zoom_Btm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Zoom_Btm.Image = My.Resources.Resources.Zoom_In
        Me.Zoom_Btm.Location = New System.Drawing.Point(750, 200)
        Me.Zoom_Btm.Name = "Zoom_Btm"
        Me.Zoom_Btm.Size = New System.Drawing.Size(41, 41)
        Me.Zoom_Btm.TabIndex = 88
        Me.Zoom_Btm.UseVisualStyleBackColor = False
        Me.Zoom_Btm.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitFullScreenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(153, 26)
        '
        'ExitFullScreenToolStripMenuItem
        '
        Me.ExitFullScreenToolStripMenuItem.Name = "ExitFullScreenToolStripMenuItem"
        Me.ExitFullScreenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitFullScreenToolStripMenuItem.Text = "Exit Full Screen"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdateToolStripMenuItem1, Me.RenameToolStripMenuItem, Me.DeleteToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(118, 70)
        '
        'UpdateToolStripMenuItem1
        '
        Me.UpdateToolStripMenuItem1.Name = "UpdateToolStripMenuItem1"
        Me.UpdateToolStripMenuItem1.Size = New System.Drawing.Size(117, 22)
        Me.UpdateToolStripMenuItem1.Text = "Update"
        '
        'RenameToolStripMenuItem
        '
        Me.RenameToolStripMenuItem.Name = "RenameToolStripMenuItem"
        Me.RenameToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.RenameToolStripMenuItem.Text = "Rename"
        '
        'DeleteToolStripMenuItem1
        '
        Me.DeleteToolStripMenuItem1.Name = "DeleteToolStripMenuItem1"
        Me.DeleteToolStripMenuItem1.Size = New System.Drawing.Size(117, 22)
        Me.DeleteToolStripMenuItem1.Text = "Delete"
        '
        'Timer10
        '
        Me.Timer10.Interval = 1000
        '
        'Main_Frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(829, 621)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "Main_Frm"
        Me.Text = "TimeOne"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
