Imports App.Strings

Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.OpenFileChooser = New System.Windows.Forms.OpenFileDialog()
        Me.FolderChooser = New System.Windows.Forms.FolderBrowserDialog()
        Me.ColorChooser = New System.Windows.Forms.ColorDialog()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.ItemContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.FirstMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.FourthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FifthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SixthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeventhMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EighthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NinthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.ScanWorker = New System.ComponentModel.BackgroundWorker()
        Me.ConvertWorker = New System.ComponentModel.BackgroundWorker()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.LayoutTable = New System.Windows.Forms.TableLayoutPanel()
        Me.FolderOptionButton = New System.Windows.Forms.Button()
        Me.MainMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddFilesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddFolderMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparatorOne = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RootMenuItemEight = New System.Windows.Forms.ToolStripMenuItem()
        Me.RootMenuItemNine = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparatorTwo = New System.Windows.Forms.ToolStripSeparator()
        Me.RootMenuItemTen = New System.Windows.Forms.ToolStripMenuItem()
        Me.LayoutTableTwo = New System.Windows.Forms.TableLayoutPanel()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.ButtonLayoutTable = New System.Windows.Forms.TableLayoutPanel()
        Me.SettingsButton = New System.Windows.Forms.Button()
        Me.AddFilesButton = New System.Windows.Forms.Button()
        Me.AddFolderButton = New System.Windows.Forms.Button()
        Me.RemoveSelectedButton = New System.Windows.Forms.Button()
        Me.ClearFileListButton = New System.Windows.Forms.Button()
        Me.ToolPanel = New System.Windows.Forms.Panel()
        Me.FilesLabel = New System.Windows.Forms.Label()
        Me.OpenTargetButton = New System.Windows.Forms.Button()
        Me.ItemList = New System.Windows.Forms.ListView()
        Me.NameColumn = New System.Windows.Forms.ColumnHeader()
        Me.PathColumn = New System.Windows.Forms.ColumnHeader()
        Me.StatusColumn = New System.Windows.Forms.ColumnHeader()
        Me.MainStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.StatusMessageLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusCountLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusTimeLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.ContentLayoutTable = New System.Windows.Forms.TableLayoutPanel()
        Me.CategoryPanel = New System.Windows.Forms.Panel()
        Me.CategoryCombo = New System.Windows.Forms.ComboBox()
        Me.CategoryLabel = New System.Windows.Forms.Label()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.ProgressLabel = New System.Windows.Forms.Label()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.ArrowLabel = New System.Windows.Forms.Label()
        Me.StopPanel = New System.Windows.Forms.Panel()
        Me.StopButton = New System.Windows.Forms.Button()
        Me.ConvertPanel = New System.Windows.Forms.Panel()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.DetailTitleLabel = New System.Windows.Forms.Label()
        Me.SuffixTextBox = New System.Windows.Forms.TextBox()
        Me.SuffixLabel = New System.Windows.Forms.Label()
        Me.SameFolderSeparatorPanel = New System.Windows.Forms.Panel()
        Me.ConvertTopBorderPanel = New System.Windows.Forms.Panel()
        Me.ConvertBottomBorderPanel = New System.Windows.Forms.Panel()
        Me.ConvertRightBorderPanel = New System.Windows.Forms.Panel()
        Me.ConvertLeftBorderPanel = New System.Windows.Forms.Panel()
        Me.TargetFolderSeparatorPanel = New System.Windows.Forms.Panel()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.CaptionSeparatorPanel = New System.Windows.Forms.Panel()
        Me.OverwriteCheckBox = New System.Windows.Forms.CheckBox()
        Me.SameFolderCheckBox = New System.Windows.Forms.CheckBox()
        Me.CancelConvertButton = New System.Windows.Forms.Button()
        Me.TargetFolderButton = New System.Windows.Forms.Button()
        Me.ConvertButton = New System.Windows.Forms.Button()
        Me.TargetFolderTextBox = New System.Windows.Forms.TextBox()
        Me.TargetFolderCheckBox = New System.Windows.Forms.CheckBox()
        Me.SettingsPanel = New System.Windows.Forms.Panel()
        Me.AllFilesCheckBox = New System.Windows.Forms.CheckBox()
        Me.VisibleCheckBox = New System.Windows.Forms.CheckBox()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.LoadOnlyComboBox = New System.Windows.Forms.ComboBox()
        Me.LoadOnlyCheckBox = New System.Windows.Forms.CheckBox()
        Me.ChangeFolderButton = New System.Windows.Forms.Button()
        Me.NativeDirectoryRadioButton = New System.Windows.Forms.RadioButton()
        Me.AllDirectoriesRadioButton = New System.Windows.Forms.RadioButton()
        Me.OptionPanel = New System.Windows.Forms.Panel()
        Me.SelectedDirectoryLabel = New System.Windows.Forms.Label()
        Me.SummaryLabel = New System.Windows.Forms.Label()
        Me.PresentationFilesCheckBox = New System.Windows.Forms.CheckBox()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.BottomBorderPanel = New System.Windows.Forms.Panel()
        Me.LeftBorderPanel = New System.Windows.Forms.Panel()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.TopBorderPanel = New System.Windows.Forms.Panel()
        Me.MiddlePanel = New System.Windows.Forms.Panel()
        Me.CancelLoadButton = New System.Windows.Forms.Button()
        Me.LoadFilesButton = New System.Windows.Forms.Button()
        Me.SidePanel = New System.Windows.Forms.Panel()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.OtpPanel = New System.Windows.Forms.Panel()
        Me.OtpStatusLabel = New System.Windows.Forms.Label()
        Me.DetailLabel = New System.Windows.Forms.Label()
        Me.ItemContextMenu.SuspendLayout()
        Me.SecondContextMenu.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.LayoutTable.SuspendLayout()
        Me.MainMenuStrip.SuspendLayout()
        Me.LayoutTableTwo.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        Me.ButtonLayoutTable.SuspendLayout()
        Me.ToolPanel.SuspendLayout()
        Me.MainStatusStrip.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.ContentLayoutTable.SuspendLayout()
        Me.CategoryPanel.SuspendLayout()
        Me.FilterPanel.SuspendLayout()
        Me.StopPanel.SuspendLayout()
        Me.ConvertPanel.SuspendLayout()
        Me.SettingsPanel.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.OtpPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileChooser
        '
        Me.OpenFileChooser.Multiselect = True
        Me.OpenFileChooser.Title = StringTable.GetString180()
        '
        'FolderChooser
        '
        '
        'ColorChooser
        '
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 3000
        '
        'ItemContextMenu
        '
        Me.ItemContextMenu.Font = New System.Drawing.Font(StringTable.GetString181(), 9.0!)
        Me.ItemContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirstMenuItem, Me.SecondMenuItem, Me.ThirdMenuItem})
        Me.ItemContextMenu.Name = StringTable.GetString182()
        Me.ItemContextMenu.ShowImageMargin = False
        Me.ItemContextMenu.Size = New System.Drawing.Size(150, 70)
        '
        'FirstMenuItem
        '
        Me.FirstMenuItem.Name = StringTable.GetString183()
        Me.FirstMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.FirstMenuItem.Text = StringTable.GetString184()
        '
        'SecondMenuItem
        '
        Me.SecondMenuItem.Name = StringTable.GetString185()
        Me.SecondMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SecondMenuItem.Text = StringTable.GetString186()
        '
        'ThirdMenuItem
        '
        Me.ThirdMenuItem.Name = StringTable.GetString187()
        Me.ThirdMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ThirdMenuItem.Text = StringTable.GetString188()
        '
        'SecondContextMenu
        '
        Me.SecondContextMenu.Font = New System.Drawing.Font(StringTable.GetString181(), 8.25!)
        Me.SecondContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FourthMenuItem, Me.FifthMenuItem, Me.SixthMenuItem, Me.SeventhMenuItem, Me.EighthMenuItem, Me.NinthMenuItem})
        Me.SecondContextMenu.Name = StringTable.GetString182()
        Me.SecondContextMenu.ShowImageMargin = False
        Me.SecondContextMenu.Size = New System.Drawing.Size(147, 136)
        '
        'FourthMenuItem
        '
        Me.FourthMenuItem.Name = StringTable.GetString189()
        Me.FourthMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FourthMenuItem.Text = StringTable.GetString184()
        '
        'FifthMenuItem
        '
        Me.FifthMenuItem.Name = StringTable.GetString190()
        Me.FifthMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FifthMenuItem.Text = StringTable.GetString186()
        '
        'SixthMenuItem
        '
        Me.SixthMenuItem.Name = StringTable.GetString191()
        Me.SixthMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SixthMenuItem.Text = StringTable.GetString192()
        '
        'SeventhMenuItem
        '
        Me.SeventhMenuItem.Name = StringTable.GetString193()
        Me.SeventhMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SeventhMenuItem.Text = StringTable.GetString194()
        '
        'EighthMenuItem
        '
        Me.EighthMenuItem.Name = StringTable.GetString195()
        Me.EighthMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.EighthMenuItem.Text = StringTable.GetString188()
        '
        'NinthMenuItem
        '
        Me.NinthMenuItem.Name = StringTable.GetString196()
        Me.NinthMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.NinthMenuItem.Text = StringTable.GetString197()
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(1146, 7)
        Me.StatusLabel.Name = StringTable.GetString198()
        Me.StatusLabel.Size = New System.Drawing.Size(44, 13)
        Me.StatusLabel.TabIndex = 44
        Me.StatusLabel.Text = StringTable.GetString199()
        Me.StatusLabel.Visible = False
        '
        'ScanWorker
        '
        '
        'ConvertWorker
        '
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.LayoutTable)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(1, 1)
        Me.MainPanel.Name = StringTable.GetString200()
        Me.MainPanel.Size = New System.Drawing.Size(814, 606)
        Me.MainPanel.TabIndex = 116
        '
        'LayoutTable
        '
        Me.LayoutTable.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.LayoutTable.ColumnCount = 1
        Me.LayoutTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutTable.Controls.Add(Me.FolderOptionButton, 0, 3)
        Me.LayoutTable.Controls.Add(Me.MainMenuStrip, 0, 0)
        Me.LayoutTable.Controls.Add(Me.LayoutTableTwo, 0, 1)
        Me.LayoutTable.Controls.Add(Me.MainStatusStrip, 0, 4)
        Me.LayoutTable.Controls.Add(Me.ContentPanel, 0, 2)
        Me.LayoutTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutTable.Location = New System.Drawing.Point(0, 0)
        Me.LayoutTable.Name = StringTable.GetString201()
        Me.LayoutTable.RowCount = 5
        Me.LayoutTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.LayoutTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.LayoutTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.LayoutTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.LayoutTable.Size = New System.Drawing.Size(814, 606)
        Me.LayoutTable.TabIndex = 115
        '
        'FolderOptionButton
        '
        Me.FolderOptionButton.BackColor = System.Drawing.Color.IndianRed
        Me.FolderOptionButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.FolderOptionButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.FolderOptionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FolderOptionButton.Font = New System.Drawing.Font(StringTable.GetString202(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FolderOptionButton.ForeColor = System.Drawing.Color.GhostWhite
        Me.FolderOptionButton.Image = CType(resources.GetObject(StringTable.GetString203()), System.Drawing.Image)
        Me.FolderOptionButton.Location = New System.Drawing.Point(543, 533)
        Me.FolderOptionButton.Name = StringTable.GetString204()
        Me.FolderOptionButton.Size = New System.Drawing.Size(267, 48)
        Me.FolderOptionButton.TabIndex = 40
        Me.FolderOptionButton.Text = StringTable.GetString205()
        Me.FolderOptionButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.FolderOptionButton.UseMnemonic = False
        Me.FolderOptionButton.UseVisualStyleBackColor = False
        '
        'MainMenuStrip
        '
        Me.MainMenuStrip.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainMenuStrip.Font = New System.Drawing.Font(StringTable.GetString181(), 9.0!)
        Me.MainMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.ToolsMenuItem, Me.HelpMenuItem})
        Me.MainMenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MainMenuStrip.Location = New System.Drawing.Point(1, 1)
        Me.MainMenuStrip.Name = StringTable.GetString206()
        Me.MainMenuStrip.Size = New System.Drawing.Size(812, 22)
        Me.MainMenuStrip.TabIndex = 5
        Me.MainMenuStrip.Text = StringTable.GetString207()
        '
        'FileMenuItem
        '
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddFilesMenuItem, Me.AddFolderMenuItem, Me.MenuSeparatorOne, Me.ExitMenuItem})
        Me.FileMenuItem.Name = StringTable.GetString208()
        Me.FileMenuItem.Size = New System.Drawing.Size(37, 18)
        Me.FileMenuItem.Text = StringTable.GetString209()
        '
        'AddFilesMenuItem
        '
        Me.AddFilesMenuItem.Name = StringTable.GetString210()
        Me.AddFilesMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.AddFilesMenuItem.Text = StringTable.GetString211()
        '
        'AddFolderMenuItem
        '
        Me.AddFolderMenuItem.Name = StringTable.GetString212()
        Me.AddFolderMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.AddFolderMenuItem.Text = StringTable.GetString213()
        '
        'MenuSeparatorOne
        '
        Me.MenuSeparatorOne.Name = StringTable.GetString214()
        Me.MenuSeparatorOne.Size = New System.Drawing.Size(184, 6)
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Name = StringTable.GetString215()
        Me.ExitMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ExitMenuItem.Text = StringTable.GetString216()
        '
        'ToolsMenuItem
        '
        Me.ToolsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConvertMenuItem})
        Me.ToolsMenuItem.Name = StringTable.GetString217()
        Me.ToolsMenuItem.Size = New System.Drawing.Size(46, 18)
        Me.ToolsMenuItem.Text = StringTable.GetString218()
        '
        'ConvertMenuItem
        '
        Me.ConvertMenuItem.Name = StringTable.GetString219()
        Me.ConvertMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ConvertMenuItem.Text = StringTable.GetString205()
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RootMenuItemEight, Me.RootMenuItemNine, Me.MenuSeparatorTwo, Me.RootMenuItemTen})
        Me.HelpMenuItem.Name = StringTable.GetString220()
        Me.HelpMenuItem.Size = New System.Drawing.Size(44, 18)
        Me.HelpMenuItem.Text = StringTable.GetString221()
        '
        'RootMenuItemEight
        '
        Me.RootMenuItemEight.Name = StringTable.GetString222()
        Me.RootMenuItemEight.Size = New System.Drawing.Size(152, 22)
        Me.RootMenuItemEight.Text = StringTable.GetString221()
        '
        'RootMenuItemNine
        '
        Me.RootMenuItemNine.Name = StringTable.GetString223()
        Me.RootMenuItemNine.Size = New System.Drawing.Size(152, 22)
        Me.RootMenuItemNine.Text = StringTable.GetString224()
        '
        'MenuSeparatorTwo
        '
        Me.MenuSeparatorTwo.Name = StringTable.GetString225()
        Me.MenuSeparatorTwo.Size = New System.Drawing.Size(149, 6)
        '
        'RootMenuItemTen
        '
        Me.RootMenuItemTen.Name = StringTable.GetString226()
        Me.RootMenuItemTen.Size = New System.Drawing.Size(152, 22)
        Me.RootMenuItemTen.Text = StringTable.GetString36()
        '
        'LayoutTableTwo
        '
        Me.LayoutTableTwo.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.LayoutTableTwo.ColumnCount = 2
        Me.LayoutTableTwo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutTableTwo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 255.0!))
        Me.LayoutTableTwo.Controls.Add(Me.HeaderPanel, 0, 0)
        Me.LayoutTableTwo.Controls.Add(Me.ButtonLayoutTable, 1, 1)
        Me.LayoutTableTwo.Controls.Add(Me.ItemList, 0, 1)
        Me.LayoutTableTwo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutTableTwo.Location = New System.Drawing.Point(4, 27)
        Me.LayoutTableTwo.Name = StringTable.GetString227()
        Me.LayoutTableTwo.RowCount = 2
        Me.LayoutTableTwo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.461538!))
        Me.LayoutTableTwo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 91.53846!))
        Me.LayoutTableTwo.Size = New System.Drawing.Size(806, 448)
        Me.LayoutTableTwo.TabIndex = 0
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.Snow
        Me.LayoutTableTwo.SetColumnSpan(Me.HeaderPanel, 2)
        Me.HeaderPanel.Controls.Add(Me.FooterLabel)
        Me.HeaderPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HeaderPanel.Location = New System.Drawing.Point(1, 1)
        Me.HeaderPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.HeaderPanel.Name = StringTable.GetString228()
        Me.HeaderPanel.Size = New System.Drawing.Size(804, 37)
        Me.HeaderPanel.TabIndex = 45
        '
        'FooterLabel
        '
        Me.FooterLabel.BackColor = System.Drawing.Color.IndianRed
        Me.FooterLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FooterLabel.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.ForeColor = System.Drawing.Color.GhostWhite
        Me.FooterLabel.Location = New System.Drawing.Point(0, 0)
        Me.FooterLabel.Name = StringTable.GetString199()
        Me.FooterLabel.Size = New System.Drawing.Size(804, 37)
        Me.FooterLabel.TabIndex = 71
        Me.FooterLabel.Text = StringTable.GetString229()
        Me.FooterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonLayoutTable
        '
        Me.ButtonLayoutTable.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.ButtonLayoutTable.ColumnCount = 1
        Me.ButtonLayoutTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ButtonLayoutTable.Controls.Add(Me.SettingsButton, 0, 5)
        Me.ButtonLayoutTable.Controls.Add(Me.AddFilesButton, 0, 0)
        Me.ButtonLayoutTable.Controls.Add(Me.AddFolderButton, 0, 1)
        Me.ButtonLayoutTable.Controls.Add(Me.RemoveSelectedButton, 0, 2)
        Me.ButtonLayoutTable.Controls.Add(Me.ClearFileListButton, 0, 3)
        Me.ButtonLayoutTable.Controls.Add(Me.ToolPanel, 0, 6)
        Me.ButtonLayoutTable.Controls.Add(Me.OpenTargetButton, 0, 4)
        Me.ButtonLayoutTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonLayoutTable.Location = New System.Drawing.Point(553, 42)
        Me.ButtonLayoutTable.Name = StringTable.GetString230()
        Me.ButtonLayoutTable.RowCount = 7
        Me.ButtonLayoutTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.ButtonLayoutTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.ButtonLayoutTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.ButtonLayoutTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.ButtonLayoutTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.ButtonLayoutTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.ButtonLayoutTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.ButtonLayoutTable.Size = New System.Drawing.Size(249, 402)
        Me.ButtonLayoutTable.TabIndex = 72
        '
        'SettingsButton
        '
        Me.SettingsButton.BackColor = System.Drawing.Color.Transparent
        Me.SettingsButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SettingsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsButton.ForeColor = System.Drawing.Color.IndianRed
        Me.SettingsButton.Image = CType(resources.GetObject(StringTable.GetString231()), System.Drawing.Image)
        Me.SettingsButton.Location = New System.Drawing.Point(6, 371)
        Me.SettingsButton.Name = StringTable.GetString232()
        Me.SettingsButton.Size = New System.Drawing.Size(237, 1)
        Me.SettingsButton.TabIndex = 45
        Me.SettingsButton.Text = StringTable.GetString233()
        Me.SettingsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.SettingsButton.UseVisualStyleBackColor = False
        '
        'AddFilesButton
        '
        Me.AddFilesButton.BackColor = System.Drawing.Color.Transparent
        Me.AddFilesButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AddFilesButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.AddFilesButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.AddFilesButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddFilesButton.Font = New System.Drawing.Font(StringTable.GetString202(), 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddFilesButton.ForeColor = System.Drawing.Color.IndianRed
        Me.AddFilesButton.Image = CType(resources.GetObject(StringTable.GetString234()), System.Drawing.Image)
        Me.AddFilesButton.Location = New System.Drawing.Point(6, 6)
        Me.AddFilesButton.Name = StringTable.GetString235()
        Me.AddFilesButton.Size = New System.Drawing.Size(237, 64)
        Me.AddFilesButton.TabIndex = 35
        Me.AddFilesButton.Text = StringTable.GetString236()
        Me.AddFilesButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.AddFilesButton.UseVisualStyleBackColor = False
        '
        'AddFolderButton
        '
        Me.AddFolderButton.BackColor = System.Drawing.Color.Transparent
        Me.AddFolderButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AddFolderButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.AddFolderButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.AddFolderButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddFolderButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddFolderButton.ForeColor = System.Drawing.Color.IndianRed
        Me.AddFolderButton.Image = CType(resources.GetObject(StringTable.GetString237()), System.Drawing.Image)
        Me.AddFolderButton.Location = New System.Drawing.Point(6, 79)
        Me.AddFolderButton.Name = StringTable.GetString238()
        Me.AddFolderButton.Size = New System.Drawing.Size(237, 64)
        Me.AddFolderButton.TabIndex = 36
        Me.AddFolderButton.Text = StringTable.GetString239()
        Me.AddFolderButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.AddFolderButton.UseVisualStyleBackColor = False
        '
        'RemoveSelectedButton
        '
        Me.RemoveSelectedButton.BackColor = System.Drawing.Color.Transparent
        Me.RemoveSelectedButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RemoveSelectedButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.RemoveSelectedButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.RemoveSelectedButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RemoveSelectedButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveSelectedButton.ForeColor = System.Drawing.Color.IndianRed
        Me.RemoveSelectedButton.Image = CType(resources.GetObject(StringTable.GetString240()), System.Drawing.Image)
        Me.RemoveSelectedButton.Location = New System.Drawing.Point(6, 152)
        Me.RemoveSelectedButton.Name = StringTable.GetString241()
        Me.RemoveSelectedButton.Size = New System.Drawing.Size(237, 64)
        Me.RemoveSelectedButton.TabIndex = 37
        Me.RemoveSelectedButton.Text = StringTable.GetString242()
        Me.RemoveSelectedButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RemoveSelectedButton.UseVisualStyleBackColor = False
        '
        'ClearFileListButton
        '
        Me.ClearFileListButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearFileListButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClearFileListButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.ClearFileListButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.ClearFileListButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearFileListButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearFileListButton.ForeColor = System.Drawing.Color.IndianRed
        Me.ClearFileListButton.Image = CType(resources.GetObject(StringTable.GetString243()), System.Drawing.Image)
        Me.ClearFileListButton.Location = New System.Drawing.Point(6, 225)
        Me.ClearFileListButton.Name = StringTable.GetString244()
        Me.ClearFileListButton.Size = New System.Drawing.Size(237, 64)
        Me.ClearFileListButton.TabIndex = 38
        Me.ClearFileListButton.Text = StringTable.GetString245()
        Me.ClearFileListButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ClearFileListButton.UseVisualStyleBackColor = False
        '
        'ToolPanel
        '
        Me.ToolPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolPanel.Controls.Add(Me.FilesLabel)
        Me.ToolPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolPanel.Location = New System.Drawing.Point(5, 373)
        Me.ToolPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.ToolPanel.Name = StringTable.GetString246()
        Me.ToolPanel.Size = New System.Drawing.Size(239, 24)
        Me.ToolPanel.TabIndex = 41
        '
        'FilesLabel
        '
        Me.FilesLabel.BackColor = System.Drawing.Color.Transparent
        Me.FilesLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilesLabel.Font = New System.Drawing.Font(StringTable.GetString202(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilesLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.FilesLabel.Location = New System.Drawing.Point(0, 0)
        Me.FilesLabel.Name = StringTable.GetString247()
        Me.FilesLabel.Size = New System.Drawing.Size(239, 24)
        Me.FilesLabel.TabIndex = 36
        Me.FilesLabel.Text = StringTable.GetString75()
        Me.FilesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenTargetButton
        '
        Me.OpenTargetButton.BackColor = System.Drawing.Color.Transparent
        Me.OpenTargetButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OpenTargetButton.Enabled = False
        Me.OpenTargetButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenTargetButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenTargetButton.ForeColor = System.Drawing.Color.IndianRed
        Me.OpenTargetButton.Image = ImageResources.HelpIcon
        Me.OpenTargetButton.Location = New System.Drawing.Point(6, 298)
        Me.OpenTargetButton.Name = StringTable.GetString248()
        Me.OpenTargetButton.Size = New System.Drawing.Size(237, 64)
        Me.OpenTargetButton.TabIndex = 42
        Me.OpenTargetButton.Text = StringTable.GetString249()
        Me.OpenTargetButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OpenTargetButton.UseVisualStyleBackColor = False
        '
        'ItemList
        '
        Me.ItemList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.NameColumn, Me.PathColumn, Me.StatusColumn})
        Me.ItemList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemList.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemList.FullRowSelect = True
        Me.ItemList.GridLines = True
        Me.ItemList.HideSelection = False
        Me.ItemList.Location = New System.Drawing.Point(1, 39)
        Me.ItemList.Margin = New System.Windows.Forms.Padding(0)
        Me.ItemList.Name = StringTable.GetString250()
        Me.ItemList.Size = New System.Drawing.Size(548, 408)
        Me.ItemList.TabIndex = 71
        Me.ItemList.UseCompatibleStateImageBehavior = False
        Me.ItemList.View = System.Windows.Forms.View.Details
        '
        'NameColumn
        '
        Me.NameColumn.Text = StringTable.GetString251()
        Me.NameColumn.Width = 177
        '
        'PathColumn
        '
        Me.PathColumn.Text = StringTable.GetString252()
        Me.PathColumn.Width = 0
        '
        'StatusColumn
        '
        Me.StatusColumn.Text = StringTable.GetString253()
        Me.StatusColumn.Width = 155
        '
        'MainStatusStrip
        '
        Me.MainStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusMessageLabel, Me.StatusCountLabel, Me.StatusTimeLabel})
        Me.MainStatusStrip.Location = New System.Drawing.Point(1, 585)
        Me.MainStatusStrip.Name = StringTable.GetString254()
        Me.MainStatusStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MainStatusStrip.Size = New System.Drawing.Size(812, 20)
        Me.MainStatusStrip.TabIndex = 4
        Me.MainStatusStrip.Text = StringTable.GetString254()
        '
        'StatusMessageLabel
        '
        Me.StatusMessageLabel.Name = StringTable.GetString255()
        Me.StatusMessageLabel.Size = New System.Drawing.Size(39, 15)
        Me.StatusMessageLabel.Text = StringTable.GetString253()
        '
        'StatusCountLabel
        '
        Me.StatusCountLabel.Name = StringTable.GetString256()
        Me.StatusCountLabel.Size = New System.Drawing.Size(10, 15)
        Me.StatusCountLabel.Text = StringTable.GetString171()
        '
        'StatusTimeLabel
        '
        Me.StatusTimeLabel.Name = StringTable.GetString257()
        Me.StatusTimeLabel.Size = New System.Drawing.Size(29, 15)
        Me.StatusTimeLabel.Text = StringTable.GetString76()
        '
        'ContentPanel
        '
        Me.ContentPanel.Controls.Add(Me.ContentLayoutTable)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Location = New System.Drawing.Point(1, 479)
        Me.ContentPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ContentPanel.Name = StringTable.GetString0()
        Me.ContentPanel.Size = New System.Drawing.Size(812, 50)
        Me.ContentPanel.TabIndex = 41
        '
        'ContentLayoutTable
        '
        Me.ContentLayoutTable.ColumnCount = 3
        Me.ContentLayoutTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.ContentLayoutTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.ContentLayoutTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ContentLayoutTable.Controls.Add(Me.CategoryPanel, 2, 0)
        Me.ContentLayoutTable.Controls.Add(Me.FilterPanel, 0, 0)
        Me.ContentLayoutTable.Controls.Add(Me.StopPanel, 1, 0)
        Me.ContentLayoutTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentLayoutTable.Location = New System.Drawing.Point(0, 0)
        Me.ContentLayoutTable.Name = StringTable.GetString17()
        Me.ContentLayoutTable.RowCount = 1
        Me.ContentLayoutTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ContentLayoutTable.Size = New System.Drawing.Size(812, 50)
        Me.ContentLayoutTable.TabIndex = 0
        '
        'CategoryPanel
        '
        Me.CategoryPanel.Controls.Add(Me.CategoryCombo)
        Me.CategoryPanel.Controls.Add(Me.CategoryLabel)
        Me.CategoryPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CategoryPanel.Location = New System.Drawing.Point(5, 3)
        Me.CategoryPanel.Name = StringTable.GetString258()
        Me.CategoryPanel.Size = New System.Drawing.Size(804, 44)
        Me.CategoryPanel.TabIndex = 42
        '
        'CategoryCombo
        '
        Me.CategoryCombo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CategoryCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CategoryCombo.FormattingEnabled = True
        Me.CategoryCombo.Items.AddRange(New Object() {StringTable.GetString259()})
        Me.CategoryCombo.Location = New System.Drawing.Point(102, 9)
        Me.CategoryCombo.Name = StringTable.GetString260()
        Me.CategoryCombo.Size = New System.Drawing.Size(672, 21)
        Me.CategoryCombo.TabIndex = 24
        '
        'CategoryLabel
        '
        Me.CategoryLabel.AutoSize = True
        Me.CategoryLabel.BackColor = System.Drawing.Color.Transparent
        Me.CategoryLabel.Font = New System.Drawing.Font(StringTable.GetString261(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.CategoryLabel.Location = New System.Drawing.Point(6, 10)
        Me.CategoryLabel.Name = StringTable.GetString13()
        Me.CategoryLabel.Size = New System.Drawing.Size(87, 16)
        Me.CategoryLabel.TabIndex = 23
        Me.CategoryLabel.Text = StringTable.GetString262()
        '
        'FilterPanel
        '
        Me.FilterPanel.Controls.Add(Me.ProgressLabel)
        Me.FilterPanel.Controls.Add(Me.DescriptionLabel)
        Me.FilterPanel.Controls.Add(Me.ArrowLabel)
        Me.FilterPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilterPanel.Location = New System.Drawing.Point(0, 0)
        Me.FilterPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.FilterPanel.Name = StringTable.GetString263()
        Me.FilterPanel.Size = New System.Drawing.Size(1, 50)
        Me.FilterPanel.TabIndex = 43
        '
        'ProgressLabel
        '
        Me.ProgressLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressLabel.Font = New System.Drawing.Font(StringTable.GetString5(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.ProgressLabel.Location = New System.Drawing.Point(40, 16)
        Me.ProgressLabel.Name = StringTable.GetString264()
        Me.ProgressLabel.Size = New System.Drawing.Size(0, 34)
        Me.ProgressLabel.TabIndex = 76
        Me.ProgressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DescriptionLabel.Font = New System.Drawing.Font(StringTable.GetString261(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.DescriptionLabel.Location = New System.Drawing.Point(40, 0)
        Me.DescriptionLabel.Name = StringTable.GetString265()
        Me.DescriptionLabel.Size = New System.Drawing.Size(96, 16)
        Me.DescriptionLabel.TabIndex = 75
        Me.DescriptionLabel.Text = StringTable.GetString266()
        '
        'ArrowLabel
        '
        Me.ArrowLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.ArrowLabel.Image = ImageResources.UpArrow
        Me.ArrowLabel.Location = New System.Drawing.Point(0, 0)
        Me.ArrowLabel.Name = StringTable.GetString267()
        Me.ArrowLabel.Size = New System.Drawing.Size(40, 50)
        Me.ArrowLabel.TabIndex = 74
        '
        'StopPanel
        '
        Me.StopPanel.Controls.Add(Me.StopButton)
        Me.StopPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StopPanel.Location = New System.Drawing.Point(1, 0)
        Me.StopPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.StopPanel.Name = StringTable.GetString4()
        Me.StopPanel.Size = New System.Drawing.Size(1, 50)
        Me.StopPanel.TabIndex = 44
        '
        'StopButton
        '
        Me.StopButton.BackColor = System.Drawing.Color.IndianRed
        Me.StopButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StopButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StopButton.Font = New System.Drawing.Font(StringTable.GetString5(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopButton.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.StopButton.Location = New System.Drawing.Point(0, 0)
        Me.StopButton.Name = StringTable.GetString268()
        Me.StopButton.Size = New System.Drawing.Size(1, 50)
        Me.StopButton.TabIndex = 15
        Me.StopButton.Text = StringTable.GetString269()
        Me.StopButton.UseVisualStyleBackColor = False
        '
        'ConvertPanel
        '
        Me.ConvertPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ConvertPanel.Controls.Add(Me.DetailPanel)
        Me.ConvertPanel.Controls.Add(Me.DetailTitleLabel)
        Me.ConvertPanel.Controls.Add(Me.SuffixTextBox)
        Me.ConvertPanel.Controls.Add(Me.SuffixLabel)
        Me.ConvertPanel.Controls.Add(Me.SameFolderSeparatorPanel)
        Me.ConvertPanel.Controls.Add(Me.ConvertTopBorderPanel)
        Me.ConvertPanel.Controls.Add(Me.ConvertBottomBorderPanel)
        Me.ConvertPanel.Controls.Add(Me.ConvertRightBorderPanel)
        Me.ConvertPanel.Controls.Add(Me.ConvertLeftBorderPanel)
        Me.ConvertPanel.Controls.Add(Me.TargetFolderSeparatorPanel)
        Me.ConvertPanel.Controls.Add(Me.CaptionLabel)
        Me.ConvertPanel.Controls.Add(Me.CaptionSeparatorPanel)
        Me.ConvertPanel.Controls.Add(Me.OverwriteCheckBox)
        Me.ConvertPanel.Controls.Add(Me.SameFolderCheckBox)
        Me.ConvertPanel.Controls.Add(Me.CancelConvertButton)
        Me.ConvertPanel.Controls.Add(Me.TargetFolderButton)
        Me.ConvertPanel.Controls.Add(Me.ConvertButton)
        Me.ConvertPanel.Controls.Add(Me.TargetFolderTextBox)
        Me.ConvertPanel.Controls.Add(Me.TargetFolderCheckBox)
        Me.ConvertPanel.Location = New System.Drawing.Point(113, 159)
        Me.ConvertPanel.Name = StringTable.GetString270()
        Me.ConvertPanel.Size = New System.Drawing.Size(377, 240)
        Me.ConvertPanel.TabIndex = 117
        Me.ConvertPanel.Visible = False
        '
        'DetailPanel
        '
        Me.DetailPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.DetailPanel.Location = New System.Drawing.Point(-3, 182)
        Me.DetailPanel.Name = StringTable.GetString271()
        Me.DetailPanel.Size = New System.Drawing.Size(380, 1)
        Me.DetailPanel.TabIndex = 76
        '
        'DetailTitleLabel
        '
        Me.DetailTitleLabel.Font = New System.Drawing.Font(StringTable.GetString5(), 6.75!)
        Me.DetailTitleLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.DetailTitleLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DetailTitleLabel.Location = New System.Drawing.Point(256, 151)
        Me.DetailTitleLabel.Name = StringTable.GetString272()
        Me.DetailTitleLabel.Size = New System.Drawing.Size(91, 25)
        Me.DetailTitleLabel.TabIndex = 75
        Me.DetailTitleLabel.Text = StringTable.GetString273()
        '
        'SuffixTextBox
        '
        Me.SuffixTextBox.Location = New System.Drawing.Point(161, 152)
        Me.SuffixTextBox.Name = StringTable.GetString274()
        Me.SuffixTextBox.Size = New System.Drawing.Size(90, 21)
        Me.SuffixTextBox.TabIndex = 74
        Me.SuffixTextBox.Text = StringTable.GetString275()
        '
        'SuffixLabel
        '
        Me.SuffixLabel.AutoSize = True
        Me.SuffixLabel.Font = New System.Drawing.Font(StringTable.GetString5(), 9.0!)
        Me.SuffixLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.SuffixLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SuffixLabel.Location = New System.Drawing.Point(17, 155)
        Me.SuffixLabel.Name = StringTable.GetString276()
        Me.SuffixLabel.Size = New System.Drawing.Size(137, 14)
        Me.SuffixLabel.TabIndex = 73
        Me.SuffixLabel.Text = StringTable.GetString277()
        '
        'SameFolderSeparatorPanel
        '
        Me.SameFolderSeparatorPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SameFolderSeparatorPanel.Location = New System.Drawing.Point(-7, 141)
        Me.SameFolderSeparatorPanel.Name = StringTable.GetString278()
        Me.SameFolderSeparatorPanel.Size = New System.Drawing.Size(390, 1)
        Me.SameFolderSeparatorPanel.TabIndex = 72
        '
        'ConvertTopBorderPanel
        '
        Me.ConvertTopBorderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ConvertTopBorderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ConvertTopBorderPanel.Location = New System.Drawing.Point(3, 0)
        Me.ConvertTopBorderPanel.Name = StringTable.GetString279()
        Me.ConvertTopBorderPanel.Size = New System.Drawing.Size(371, 3)
        Me.ConvertTopBorderPanel.TabIndex = 71
        '
        'ConvertBottomBorderPanel
        '
        Me.ConvertBottomBorderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ConvertBottomBorderPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ConvertBottomBorderPanel.Location = New System.Drawing.Point(3, 237)
        Me.ConvertBottomBorderPanel.Name = StringTable.GetString280()
        Me.ConvertBottomBorderPanel.Size = New System.Drawing.Size(371, 3)
        Me.ConvertBottomBorderPanel.TabIndex = 70
        '
        'ConvertRightBorderPanel
        '
        Me.ConvertRightBorderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ConvertRightBorderPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.ConvertRightBorderPanel.Location = New System.Drawing.Point(374, 0)
        Me.ConvertRightBorderPanel.Name = StringTable.GetString281()
        Me.ConvertRightBorderPanel.Size = New System.Drawing.Size(3, 240)
        Me.ConvertRightBorderPanel.TabIndex = 66
        '
        'ConvertLeftBorderPanel
        '
        Me.ConvertLeftBorderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ConvertLeftBorderPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.ConvertLeftBorderPanel.Location = New System.Drawing.Point(0, 0)
        Me.ConvertLeftBorderPanel.Name = StringTable.GetString282()
        Me.ConvertLeftBorderPanel.Size = New System.Drawing.Size(3, 240)
        Me.ConvertLeftBorderPanel.TabIndex = 65
        '
        'TargetFolderSeparatorPanel
        '
        Me.TargetFolderSeparatorPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TargetFolderSeparatorPanel.Location = New System.Drawing.Point(-8, 109)
        Me.TargetFolderSeparatorPanel.Name = StringTable.GetString283()
        Me.TargetFolderSeparatorPanel.Size = New System.Drawing.Size(390, 1)
        Me.TargetFolderSeparatorPanel.TabIndex = 24
        '
        'CaptionLabel
        '
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel.Font = New System.Drawing.Font(StringTable.GetString202(), 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.CaptionLabel.Location = New System.Drawing.Point(110, 3)
        Me.CaptionLabel.Name = StringTable.GetString284()
        Me.CaptionLabel.Size = New System.Drawing.Size(172, 24)
        Me.CaptionLabel.TabIndex = 23
        Me.CaptionLabel.Text = StringTable.GetString285()
        '
        'CaptionSeparatorPanel
        '
        Me.CaptionSeparatorPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CaptionSeparatorPanel.Location = New System.Drawing.Point(-8, 30)
        Me.CaptionSeparatorPanel.Name = StringTable.GetString286()
        Me.CaptionSeparatorPanel.Size = New System.Drawing.Size(390, 2)
        Me.CaptionSeparatorPanel.TabIndex = 22
        '
        'OverwriteCheckBox
        '
        Me.OverwriteCheckBox.AutoSize = True
        Me.OverwriteCheckBox.Checked = True
        Me.OverwriteCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OverwriteCheckBox.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverwriteCheckBox.ForeColor = System.Drawing.Color.IndianRed
        Me.OverwriteCheckBox.Location = New System.Drawing.Point(47, 86)
        Me.OverwriteCheckBox.Name = StringTable.GetString287()
        Me.OverwriteCheckBox.Size = New System.Drawing.Size(321, 17)
        Me.OverwriteCheckBox.TabIndex = 19
        Me.OverwriteCheckBox.Text = StringTable.GetString288()
        Me.OverwriteCheckBox.UseVisualStyleBackColor = True
        '
        'SameFolderCheckBox
        '
        Me.SameFolderCheckBox.AutoSize = True
        Me.SameFolderCheckBox.Font = New System.Drawing.Font(StringTable.GetString5(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SameFolderCheckBox.ForeColor = System.Drawing.Color.IndianRed
        Me.SameFolderCheckBox.Location = New System.Drawing.Point(28, 118)
        Me.SameFolderCheckBox.Name = StringTable.GetString289()
        Me.SameFolderCheckBox.Size = New System.Drawing.Size(225, 18)
        Me.SameFolderCheckBox.TabIndex = 17
        Me.SameFolderCheckBox.Text = StringTable.GetString290()
        Me.SameFolderCheckBox.UseVisualStyleBackColor = True
        '
        'CancelConvertButton
        '
        Me.CancelConvertButton.BackColor = System.Drawing.Color.IndianRed
        Me.CancelConvertButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelConvertButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelConvertButton.ForeColor = System.Drawing.Color.GhostWhite
        Me.CancelConvertButton.Location = New System.Drawing.Point(192, 197)
        Me.CancelConvertButton.Name = StringTable.GetString291()
        Me.CancelConvertButton.Size = New System.Drawing.Size(175, 31)
        Me.CancelConvertButton.TabIndex = 13
        Me.CancelConvertButton.Text = StringTable.GetString292()
        Me.CancelConvertButton.UseVisualStyleBackColor = False
        '
        'TargetFolderButton
        '
        Me.TargetFolderButton.BackColor = System.Drawing.Color.IndianRed
        Me.TargetFolderButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TargetFolderButton.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetFolderButton.ForeColor = System.Drawing.Color.GhostWhite
        Me.TargetFolderButton.Location = New System.Drawing.Point(304, 57)
        Me.TargetFolderButton.Name = StringTable.GetString293()
        Me.TargetFolderButton.Size = New System.Drawing.Size(58, 23)
        Me.TargetFolderButton.TabIndex = 16
        Me.TargetFolderButton.Text = StringTable.GetString294()
        Me.TargetFolderButton.UseVisualStyleBackColor = False
        '
        'ConvertButton
        '
        Me.ConvertButton.BackColor = System.Drawing.Color.IndianRed
        Me.ConvertButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ConvertButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConvertButton.ForeColor = System.Drawing.Color.GhostWhite
        Me.ConvertButton.Location = New System.Drawing.Point(9, 197)
        Me.ConvertButton.Name = StringTable.GetString295()
        Me.ConvertButton.Size = New System.Drawing.Size(175, 31)
        Me.ConvertButton.TabIndex = 13
        Me.ConvertButton.Text = StringTable.GetString296()
        Me.ConvertButton.UseVisualStyleBackColor = False
        '
        'TargetFolderTextBox
        '
        Me.TargetFolderTextBox.Font = New System.Drawing.Font(StringTable.GetString5(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetFolderTextBox.Location = New System.Drawing.Point(47, 60)
        Me.TargetFolderTextBox.Name = StringTable.GetString297()
        Me.TargetFolderTextBox.ReadOnly = True
        Me.TargetFolderTextBox.Size = New System.Drawing.Size(255, 18)
        Me.TargetFolderTextBox.TabIndex = 15
        '
        'TargetFolderCheckBox
        '
        Me.TargetFolderCheckBox.AutoSize = True
        Me.TargetFolderCheckBox.Checked = True
        Me.TargetFolderCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TargetFolderCheckBox.Font = New System.Drawing.Font(StringTable.GetString5(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetFolderCheckBox.ForeColor = System.Drawing.Color.IndianRed
        Me.TargetFolderCheckBox.Location = New System.Drawing.Point(28, 37)
        Me.TargetFolderCheckBox.Name = StringTable.GetString298()
        Me.TargetFolderCheckBox.Size = New System.Drawing.Size(257, 18)
        Me.TargetFolderCheckBox.TabIndex = 12
        Me.TargetFolderCheckBox.Text = StringTable.GetString299()
        Me.TargetFolderCheckBox.UseVisualStyleBackColor = True
        '
        'SettingsPanel
        '
        Me.SettingsPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SettingsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SettingsPanel.Controls.Add(Me.AllFilesCheckBox)
        Me.SettingsPanel.Controls.Add(Me.VisibleCheckBox)
        Me.SettingsPanel.Controls.Add(Me.OptionsGroup)
        Me.SettingsPanel.Controls.Add(Me.ChangeFolderButton)
        Me.SettingsPanel.Controls.Add(Me.NativeDirectoryRadioButton)
        Me.SettingsPanel.Controls.Add(Me.AllDirectoriesRadioButton)
        Me.SettingsPanel.Controls.Add(Me.OptionPanel)
        Me.SettingsPanel.Controls.Add(Me.SelectedDirectoryLabel)
        Me.SettingsPanel.Controls.Add(Me.SummaryLabel)
        Me.SettingsPanel.Controls.Add(Me.PresentationFilesCheckBox)
        Me.SettingsPanel.Controls.Add(Me.FooterPanel)
        Me.SettingsPanel.Controls.Add(Me.BottomBorderPanel)
        Me.SettingsPanel.Controls.Add(Me.LeftBorderPanel)
        Me.SettingsPanel.Controls.Add(Me.TopPanel)
        Me.SettingsPanel.Controls.Add(Me.TopBorderPanel)
        Me.SettingsPanel.Controls.Add(Me.MiddlePanel)
        Me.SettingsPanel.Controls.Add(Me.CancelLoadButton)
        Me.SettingsPanel.Controls.Add(Me.LoadFilesButton)
        Me.SettingsPanel.Controls.Add(Me.SidePanel)
        Me.SettingsPanel.Controls.Add(Me.ErrorLabel)
        Me.SettingsPanel.Location = New System.Drawing.Point(250, 134)
        Me.SettingsPanel.Name = StringTable.GetString300()
        Me.SettingsPanel.Size = New System.Drawing.Size(361, 289)
        Me.SettingsPanel.TabIndex = 119
        Me.SettingsPanel.Visible = False
        '
        'AllFilesCheckBox
        '
        Me.AllFilesCheckBox.Checked = True
        Me.AllFilesCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AllFilesCheckBox.Font = New System.Drawing.Font(StringTable.GetString202(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllFilesCheckBox.ForeColor = System.Drawing.Color.IndianRed
        Me.AllFilesCheckBox.Location = New System.Drawing.Point(16, 103)
        Me.AllFilesCheckBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.AllFilesCheckBox.Name = StringTable.GetString301()
        Me.AllFilesCheckBox.Size = New System.Drawing.Size(135, 22)
        Me.AllFilesCheckBox.TabIndex = 79
        Me.AllFilesCheckBox.Text = StringTable.GetString302()
        Me.AllFilesCheckBox.UseVisualStyleBackColor = True
        '
        'VisibleCheckBox
        '
        Me.VisibleCheckBox.Checked = True
        Me.VisibleCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.VisibleCheckBox.ForeColor = System.Drawing.Color.IndianRed
        Me.VisibleCheckBox.Location = New System.Drawing.Point(149, 190)
        Me.VisibleCheckBox.Name = StringTable.GetString303()
        Me.VisibleCheckBox.Size = New System.Drawing.Size(195, 33)
        Me.VisibleCheckBox.TabIndex = 85
        Me.VisibleCheckBox.Text = StringTable.GetString304()
        Me.VisibleCheckBox.UseMnemonic = False
        Me.VisibleCheckBox.UseVisualStyleBackColor = True
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.LoadOnlyComboBox)
        Me.OptionsGroup.Controls.Add(Me.LoadOnlyCheckBox)
        Me.OptionsGroup.Font = New System.Drawing.Font(StringTable.GetString202(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsGroup.ForeColor = System.Drawing.Color.Maroon
        Me.OptionsGroup.Location = New System.Drawing.Point(11, 160)
        Me.OptionsGroup.Name = StringTable.GetString305()
        Me.OptionsGroup.Size = New System.Drawing.Size(110, 59)
        Me.OptionsGroup.TabIndex = 84
        Me.OptionsGroup.TabStop = False
        '
        'LoadOnlyComboBox
        '
        Me.LoadOnlyComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LoadOnlyComboBox.Enabled = False
        Me.LoadOnlyComboBox.FormattingEnabled = True
        Me.LoadOnlyComboBox.Items.AddRange(New Object() {StringTable.GetString306(), StringTable.GetString307(), StringTable.GetString308(), StringTable.GetString309()})
        Me.LoadOnlyComboBox.Location = New System.Drawing.Point(5, 26)
        Me.LoadOnlyComboBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LoadOnlyComboBox.Name = StringTable.GetString310()
        Me.LoadOnlyComboBox.Size = New System.Drawing.Size(97, 24)
        Me.LoadOnlyComboBox.TabIndex = 2
        '
        'LoadOnlyCheckBox
        '
        Me.LoadOnlyCheckBox.Font = New System.Drawing.Font(StringTable.GetString202(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadOnlyCheckBox.ForeColor = System.Drawing.Color.IndianRed
        Me.LoadOnlyCheckBox.Location = New System.Drawing.Point(6, -10)
        Me.LoadOnlyCheckBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LoadOnlyCheckBox.Name = StringTable.GetString311()
        Me.LoadOnlyCheckBox.Size = New System.Drawing.Size(100, 36)
        Me.LoadOnlyCheckBox.TabIndex = 80
        Me.LoadOnlyCheckBox.Text = StringTable.GetString312()
        Me.LoadOnlyCheckBox.UseVisualStyleBackColor = True
        '
        'ChangeFolderButton
        '
        Me.ChangeFolderButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ChangeFolderButton.Font = New System.Drawing.Font(StringTable.GetString261(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeFolderButton.ForeColor = System.Drawing.Color.IndianRed
        Me.ChangeFolderButton.Location = New System.Drawing.Point(183, 39)
        Me.ChangeFolderButton.Name = StringTable.GetString313()
        Me.ChangeFolderButton.Size = New System.Drawing.Size(167, 22)
        Me.ChangeFolderButton.TabIndex = 83
        Me.ChangeFolderButton.Text = StringTable.GetString314()
        Me.ChangeFolderButton.UseVisualStyleBackColor = True
        '
        'NativeDirectoryRadioButton
        '
        Me.NativeDirectoryRadioButton.AutoSize = True
        Me.NativeDirectoryRadioButton.Font = New System.Drawing.Font(StringTable.GetString202(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NativeDirectoryRadioButton.ForeColor = System.Drawing.Color.IndianRed
        Me.NativeDirectoryRadioButton.Location = New System.Drawing.Point(159, 230)
        Me.NativeDirectoryRadioButton.Name = StringTable.GetString315()
        Me.NativeDirectoryRadioButton.Size = New System.Drawing.Size(150, 22)
        Me.NativeDirectoryRadioButton.TabIndex = 82
        Me.NativeDirectoryRadioButton.Text = StringTable.GetString316()
        Me.NativeDirectoryRadioButton.UseVisualStyleBackColor = True
        '
        'AllDirectoriesRadioButton
        '
        Me.AllDirectoriesRadioButton.AutoSize = True
        Me.AllDirectoriesRadioButton.Checked = True
        Me.AllDirectoriesRadioButton.Font = New System.Drawing.Font(StringTable.GetString202(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllDirectoriesRadioButton.ForeColor = System.Drawing.Color.IndianRed
        Me.AllDirectoriesRadioButton.Location = New System.Drawing.Point(18, 230)
        Me.AllDirectoriesRadioButton.Name = StringTable.GetString317()
        Me.AllDirectoriesRadioButton.Size = New System.Drawing.Size(133, 22)
        Me.AllDirectoriesRadioButton.TabIndex = 82
        Me.AllDirectoriesRadioButton.TabStop = True
        Me.AllDirectoriesRadioButton.Text = StringTable.GetString318()
        Me.AllDirectoriesRadioButton.UseVisualStyleBackColor = True
        '
        'OptionPanel
        '
        Me.OptionPanel.BackColor = System.Drawing.Color.Lavender
        Me.OptionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OptionPanel.Location = New System.Drawing.Point(15, 227)
        Me.OptionPanel.Name = StringTable.GetString319()
        Me.OptionPanel.Size = New System.Drawing.Size(335, 1)
        Me.OptionPanel.TabIndex = 81
        '
        'SelectedDirectoryLabel
        '
        Me.SelectedDirectoryLabel.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedDirectoryLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.SelectedDirectoryLabel.Location = New System.Drawing.Point(15, 64)
        Me.SelectedDirectoryLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SelectedDirectoryLabel.Name = StringTable.GetString320()
        Me.SelectedDirectoryLabel.Size = New System.Drawing.Size(335, 31)
        Me.SelectedDirectoryLabel.TabIndex = 80
        Me.SelectedDirectoryLabel.Text = StringTable.GetString321()
        '
        'SummaryLabel
        '
        Me.SummaryLabel.AutoSize = True
        Me.SummaryLabel.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.SummaryLabel.Location = New System.Drawing.Point(15, 42)
        Me.SummaryLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SummaryLabel.Name = StringTable.GetString322()
        Me.SummaryLabel.Size = New System.Drawing.Size(146, 13)
        Me.SummaryLabel.TabIndex = 80
        Me.SummaryLabel.Text = StringTable.GetString323()
        '
        'PresentationFilesCheckBox
        '
        Me.PresentationFilesCheckBox.Font = New System.Drawing.Font(StringTable.GetString202(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PresentationFilesCheckBox.ForeColor = System.Drawing.Color.IndianRed
        Me.PresentationFilesCheckBox.Location = New System.Drawing.Point(16, 130)
        Me.PresentationFilesCheckBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PresentationFilesCheckBox.Name = StringTable.GetString324()
        Me.PresentationFilesCheckBox.Size = New System.Drawing.Size(332, 22)
        Me.PresentationFilesCheckBox.TabIndex = 79
        Me.PresentationFilesCheckBox.Text = StringTable.GetString325()
        Me.PresentationFilesCheckBox.UseVisualStyleBackColor = True
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.Color.Lavender
        Me.FooterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FooterPanel.Location = New System.Drawing.Point(15, 98)
        Me.FooterPanel.Name = StringTable.GetString326()
        Me.FooterPanel.Size = New System.Drawing.Size(335, 1)
        Me.FooterPanel.TabIndex = 78
        '
        'BottomBorderPanel
        '
        Me.BottomBorderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BottomBorderPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomBorderPanel.Location = New System.Drawing.Point(3, 285)
        Me.BottomBorderPanel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BottomBorderPanel.Name = StringTable.GetString327()
        Me.BottomBorderPanel.Size = New System.Drawing.Size(353, 2)
        Me.BottomBorderPanel.TabIndex = 75
        '
        'LeftBorderPanel
        '
        Me.LeftBorderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LeftBorderPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftBorderPanel.Location = New System.Drawing.Point(0, 2)
        Me.LeftBorderPanel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LeftBorderPanel.Name = StringTable.GetString328()
        Me.LeftBorderPanel.Size = New System.Drawing.Size(3, 285)
        Me.LeftBorderPanel.TabIndex = 74
        '
        'TopPanel
        '
        Me.TopPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.TopPanel.Location = New System.Drawing.Point(356, 2)
        Me.TopPanel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TopPanel.Name = StringTable.GetString329()
        Me.TopPanel.Size = New System.Drawing.Size(3, 285)
        Me.TopPanel.TabIndex = 73
        '
        'TopBorderPanel
        '
        Me.TopBorderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TopBorderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopBorderPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopBorderPanel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TopBorderPanel.Name = StringTable.GetString330()
        Me.TopBorderPanel.Size = New System.Drawing.Size(359, 2)
        Me.TopBorderPanel.TabIndex = 72
        '
        'MiddlePanel
        '
        Me.MiddlePanel.BackColor = System.Drawing.Color.Lavender
        Me.MiddlePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MiddlePanel.Location = New System.Drawing.Point(15, 254)
        Me.MiddlePanel.Name = StringTable.GetString331()
        Me.MiddlePanel.Size = New System.Drawing.Size(335, 1)
        Me.MiddlePanel.TabIndex = 31
        '
        'CancelLoadButton
        '
        Me.CancelLoadButton.BackColor = System.Drawing.Color.IndianRed
        Me.CancelLoadButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelLoadButton.Font = New System.Drawing.Font(StringTable.GetString261(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelLoadButton.ForeColor = System.Drawing.Color.GhostWhite
        Me.CancelLoadButton.Location = New System.Drawing.Point(176, 257)
        Me.CancelLoadButton.Name = StringTable.GetString332()
        Me.CancelLoadButton.Size = New System.Drawing.Size(107, 25)
        Me.CancelLoadButton.TabIndex = 30
        Me.CancelLoadButton.Text = StringTable.GetString292()
        Me.CancelLoadButton.UseVisualStyleBackColor = False
        '
        'LoadFilesButton
        '
        Me.LoadFilesButton.BackColor = System.Drawing.Color.IndianRed
        Me.LoadFilesButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LoadFilesButton.Font = New System.Drawing.Font(StringTable.GetString261(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFilesButton.ForeColor = System.Drawing.Color.GhostWhite
        Me.LoadFilesButton.Location = New System.Drawing.Point(70, 257)
        Me.LoadFilesButton.Name = StringTable.GetString333()
        Me.LoadFilesButton.Size = New System.Drawing.Size(100, 25)
        Me.LoadFilesButton.TabIndex = 29
        Me.LoadFilesButton.Text = StringTable.GetString334()
        Me.LoadFilesButton.UseVisualStyleBackColor = False
        '
        'SidePanel
        '
        Me.SidePanel.BackColor = System.Drawing.Color.Lavender
        Me.SidePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SidePanel.Location = New System.Drawing.Point(15, 36)
        Me.SidePanel.Name = StringTable.GetString335()
        Me.SidePanel.Size = New System.Drawing.Size(335, 1)
        Me.SidePanel.TabIndex = 5
        '
        'ErrorLabel
        '
        Me.ErrorLabel.AutoSize = True
        Me.ErrorLabel.Font = New System.Drawing.Font(StringTable.GetString202(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.ErrorLabel.Location = New System.Drawing.Point(11, 7)
        Me.ErrorLabel.Name = StringTable.GetString336()
        Me.ErrorLabel.Size = New System.Drawing.Size(203, 27)
        Me.ErrorLabel.TabIndex = 4
        Me.ErrorLabel.Text = StringTable.GetString337()
        Me.ErrorLabel.UseMnemonic = False
        '
        'OtpPanel
        '
        Me.OtpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OtpPanel.Controls.Add(Me.OtpStatusLabel)
        Me.OtpPanel.Controls.Add(Me.DetailLabel)
        Me.OtpPanel.Location = New System.Drawing.Point(321, 280)
        Me.OtpPanel.Name = StringTable.GetString56()
        Me.OtpPanel.Size = New System.Drawing.Size(175, 48)
        Me.OtpPanel.TabIndex = 120
        Me.OtpPanel.Visible = False
        '
        'OtpStatusLabel
        '
        Me.OtpStatusLabel.AutoSize = True
        Me.OtpStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.OtpStatusLabel.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!)
        Me.OtpStatusLabel.ForeColor = System.Drawing.Color.Black
        Me.OtpStatusLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OtpStatusLabel.Location = New System.Drawing.Point(50, 17)
        Me.OtpStatusLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OtpStatusLabel.Name = StringTable.GetString57()
        Me.OtpStatusLabel.Size = New System.Drawing.Size(79, 13)
        Me.OtpStatusLabel.TabIndex = 60
        Me.OtpStatusLabel.Text = StringTable.GetString58()
        '
        'DetailLabel
        '
        Me.DetailLabel.BackColor = System.Drawing.Color.White
        Me.DetailLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailLabel.Image = CType(resources.GetObject(StringTable.GetString59()), System.Drawing.Image)
        Me.DetailLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DetailLabel.Location = New System.Drawing.Point(3, 3)
        Me.DetailLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DetailLabel.Name = StringTable.GetString10()
        Me.DetailLabel.Size = New System.Drawing.Size(40, 39)
        Me.DetailLabel.TabIndex = 59
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(816, 608)
        Me.Controls.Add(Me.OtpPanel)
        Me.Controls.Add(Me.ConvertPanel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.SettingsPanel)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject(StringTable.GetString338()), System.Drawing.Icon)
        Me.Name = StringTable.GetString339()
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.GetString340()
        Me.ItemContextMenu.ResumeLayout(False)
        Me.SecondContextMenu.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        Me.LayoutTable.ResumeLayout(False)
        Me.LayoutTable.PerformLayout()
        Me.MainMenuStrip.ResumeLayout(False)
        Me.MainMenuStrip.PerformLayout()
        Me.LayoutTableTwo.ResumeLayout(False)
        Me.HeaderPanel.ResumeLayout(False)
        Me.ButtonLayoutTable.ResumeLayout(False)
        Me.ToolPanel.ResumeLayout(False)
        Me.MainStatusStrip.ResumeLayout(False)
        Me.MainStatusStrip.PerformLayout()
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentLayoutTable.ResumeLayout(False)
        Me.CategoryPanel.ResumeLayout(False)
        Me.CategoryPanel.PerformLayout()
        Me.FilterPanel.ResumeLayout(False)
        Me.FilterPanel.PerformLayout()
        Me.StopPanel.ResumeLayout(False)
        Me.ConvertPanel.ResumeLayout(False)
        Me.ConvertPanel.PerformLayout()
        Me.SettingsPanel.ResumeLayout(False)
        Me.SettingsPanel.PerformLayout()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OtpPanel.ResumeLayout(False)
        Me.OtpPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
