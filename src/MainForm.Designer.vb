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
        Me.WorkerOne = New System.ComponentModel.BackgroundWorker()
        Me.WorkerTwo = New System.ComponentModel.BackgroundWorker()
        Me.FirstPanel = New System.Windows.Forms.Panel()
        Me.LayoutTable = New System.Windows.Forms.TableLayoutPanel()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.MainMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.RootMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RootMenuItemTwo = New System.Windows.Forms.ToolStripMenuItem()
        Me.RootMenuItemThree = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparatorOne = New System.Windows.Forms.ToolStripSeparator()
        Me.RootMenuItemFour = New System.Windows.Forms.ToolStripMenuItem()
        Me.RootMenuItemFive = New System.Windows.Forms.ToolStripMenuItem()
        Me.RootMenuItemSix = New System.Windows.Forms.ToolStripMenuItem()
        Me.RootMenuItemSeven = New System.Windows.Forms.ToolStripMenuItem()
        Me.RootMenuItemEight = New System.Windows.Forms.ToolStripMenuItem()
        Me.RootMenuItemNine = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparatorTwo = New System.Windows.Forms.ToolStripSeparator()
        Me.RootMenuItemTen = New System.Windows.Forms.ToolStripMenuItem()
        Me.LayoutTableTwo = New System.Windows.Forms.TableLayoutPanel()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.ButtonLayoutTable = New System.Windows.Forms.TableLayoutPanel()
        Me.GetSettingsButton = New System.Windows.Forms.Button()
        Me.StartButton = New System.Windows.Forms.Button()
        Me.StopButton = New System.Windows.Forms.Button()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.ToolPanel = New System.Windows.Forms.Panel()
        Me.ToolLabel = New System.Windows.Forms.Label()
        Me.HelpButton = New System.Windows.Forms.Button()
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
        Me.GetMainPanel = New System.Windows.Forms.Panel()
        Me.GetStopButton = New System.Windows.Forms.Button()
        Me.SecondPanel = New System.Windows.Forms.Panel()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.DetailTitleLabel = New System.Windows.Forms.Label()
        Me.DetailTextBox = New System.Windows.Forms.TextBox()
        Me.InputLabel = New System.Windows.Forms.Label()
        Me.ThirdPanel = New System.Windows.Forms.Panel()
        Me.FourthPanel = New System.Windows.Forms.Panel()
        Me.FifthPanel = New System.Windows.Forms.Panel()
        Me.SixthPanel = New System.Windows.Forms.Panel()
        Me.SeventhPanel = New System.Windows.Forms.Panel()
        Me.EighthPanel = New System.Windows.Forms.Panel()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.NinthPanel = New System.Windows.Forms.Panel()
        Me.FirstCheckBox = New System.Windows.Forms.CheckBox()
        Me.SecondCheckBox = New System.Windows.Forms.CheckBox()
        Me.FirstButton = New System.Windows.Forms.Button()
        Me.SecondButton = New System.Windows.Forms.Button()
        Me.ThirdButton = New System.Windows.Forms.Button()
        Me.InputTextBox = New System.Windows.Forms.TextBox()
        Me.ThirdCheckBox = New System.Windows.Forms.CheckBox()
        Me.SettingsPanel = New System.Windows.Forms.Panel()
        Me.EnableCheckBox = New System.Windows.Forms.CheckBox()
        Me.VisibleCheckBox = New System.Windows.Forms.CheckBox()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.SelectionCombo = New System.Windows.Forms.ComboBox()
        Me.ArchiveCheckBox = New System.Windows.Forms.CheckBox()
        Me.ApplyButton = New System.Windows.Forms.Button()
        Me.OptionRadioA = New System.Windows.Forms.RadioButton()
        Me.OptionRadioB = New System.Windows.Forms.RadioButton()
        Me.OptionPanel = New System.Windows.Forms.Panel()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.SummaryLabel = New System.Windows.Forms.Label()
        Me.NotifyCheckBox = New System.Windows.Forms.CheckBox()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.BottomBorderPanel = New System.Windows.Forms.Panel()
        Me.LeftBorderPanel = New System.Windows.Forms.Panel()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.TopBorderPanel = New System.Windows.Forms.Panel()
        Me.MiddlePanel = New System.Windows.Forms.Panel()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.SidePanel = New System.Windows.Forms.Panel()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.GetOtpPanel = New System.Windows.Forms.Panel()
        Me.GetStatusLabel = New System.Windows.Forms.Label()
        Me.GetDetailLabel = New System.Windows.Forms.Label()
        Me.ItemContextMenu.SuspendLayout()
        Me.SecondContextMenu.SuspendLayout()
        Me.FirstPanel.SuspendLayout()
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
        Me.GetMainPanel.SuspendLayout()
        Me.SecondPanel.SuspendLayout()
        Me.SettingsPanel.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.GetOtpPanel.SuspendLayout()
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
        'WorkerOne
        '
        '
        'WorkerTwo
        '
        '
        'FirstPanel
        '
        Me.FirstPanel.Controls.Add(Me.LayoutTable)
        Me.FirstPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FirstPanel.Location = New System.Drawing.Point(1, 1)
        Me.FirstPanel.Name = StringTable.GetString200()
        Me.FirstPanel.Size = New System.Drawing.Size(814, 606)
        Me.FirstPanel.TabIndex = 116
        '
        'LayoutTable
        '
        Me.LayoutTable.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.LayoutTable.ColumnCount = 1
        Me.LayoutTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutTable.Controls.Add(Me.CloseButton, 0, 3)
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
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.IndianRed
        Me.CloseButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Font = New System.Drawing.Font(StringTable.GetString202(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.ForeColor = System.Drawing.Color.GhostWhite
        Me.CloseButton.Image = CType(resources.GetObject(StringTable.GetString203()), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(543, 533)
        Me.CloseButton.Name = StringTable.GetString204()
        Me.CloseButton.Size = New System.Drawing.Size(267, 48)
        Me.CloseButton.TabIndex = 40
        Me.CloseButton.Text = StringTable.GetString205()
        Me.CloseButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CloseButton.UseMnemonic = False
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'MainMenuStrip
        '
        Me.MainMenuStrip.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainMenuStrip.Font = New System.Drawing.Font(StringTable.GetString181(), 9.0!)
        Me.MainMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RootMenuItem, Me.RootMenuItemFive, Me.RootMenuItemSeven})
        Me.MainMenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MainMenuStrip.Location = New System.Drawing.Point(1, 1)
        Me.MainMenuStrip.Name = StringTable.GetString206()
        Me.MainMenuStrip.Size = New System.Drawing.Size(812, 22)
        Me.MainMenuStrip.TabIndex = 5
        Me.MainMenuStrip.Text = StringTable.GetString207()
        '
        'RootMenuItem
        '
        Me.RootMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RootMenuItemTwo, Me.RootMenuItemThree, Me.MenuSeparatorOne, Me.RootMenuItemFour})
        Me.RootMenuItem.Name = StringTable.GetString208()
        Me.RootMenuItem.Size = New System.Drawing.Size(37, 18)
        Me.RootMenuItem.Text = StringTable.GetString209()
        '
        'RootMenuItemTwo
        '
        Me.RootMenuItemTwo.Name = StringTable.GetString210()
        Me.RootMenuItemTwo.Size = New System.Drawing.Size(187, 22)
        Me.RootMenuItemTwo.Text = StringTable.GetString211()
        '
        'RootMenuItemThree
        '
        Me.RootMenuItemThree.Name = StringTable.GetString212()
        Me.RootMenuItemThree.Size = New System.Drawing.Size(187, 22)
        Me.RootMenuItemThree.Text = StringTable.GetString213()
        '
        'MenuSeparatorOne
        '
        Me.MenuSeparatorOne.Name = StringTable.GetString214()
        Me.MenuSeparatorOne.Size = New System.Drawing.Size(184, 6)
        '
        'RootMenuItemFour
        '
        Me.RootMenuItemFour.Name = StringTable.GetString215()
        Me.RootMenuItemFour.Size = New System.Drawing.Size(187, 22)
        Me.RootMenuItemFour.Text = StringTable.GetString216()
        '
        'RootMenuItemFive
        '
        Me.RootMenuItemFive.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RootMenuItemSix})
        Me.RootMenuItemFive.Name = StringTable.GetString217()
        Me.RootMenuItemFive.Size = New System.Drawing.Size(46, 18)
        Me.RootMenuItemFive.Text = StringTable.GetString218()
        '
        'RootMenuItemSix
        '
        Me.RootMenuItemSix.Name = StringTable.GetString219()
        Me.RootMenuItemSix.Size = New System.Drawing.Size(161, 22)
        Me.RootMenuItemSix.Text = StringTable.GetString205()
        '
        'RootMenuItemSeven
        '
        Me.RootMenuItemSeven.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RootMenuItemEight, Me.RootMenuItemNine, Me.MenuSeparatorTwo, Me.RootMenuItemTen})
        Me.RootMenuItemSeven.Name = StringTable.GetString220()
        Me.RootMenuItemSeven.Size = New System.Drawing.Size(44, 18)
        Me.RootMenuItemSeven.Text = StringTable.GetString221()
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
        Me.ButtonLayoutTable.Controls.Add(Me.GetSettingsButton, 0, 5)
        Me.ButtonLayoutTable.Controls.Add(Me.StartButton, 0, 0)
        Me.ButtonLayoutTable.Controls.Add(Me.StopButton, 0, 1)
        Me.ButtonLayoutTable.Controls.Add(Me.ResetButton, 0, 2)
        Me.ButtonLayoutTable.Controls.Add(Me.BrowseButton, 0, 3)
        Me.ButtonLayoutTable.Controls.Add(Me.ToolPanel, 0, 6)
        Me.ButtonLayoutTable.Controls.Add(Me.HelpButton, 0, 4)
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
        'GetSettingsButton
        '
        Me.GetSettingsButton.BackColor = System.Drawing.Color.Transparent
        Me.GetSettingsButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetSettingsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GetSettingsButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSettingsButton.ForeColor = System.Drawing.Color.IndianRed
        Me.GetSettingsButton.Image = CType(resources.GetObject(StringTable.GetString231()), System.Drawing.Image)
        Me.GetSettingsButton.Location = New System.Drawing.Point(6, 371)
        Me.GetSettingsButton.Name = StringTable.GetString232()
        Me.GetSettingsButton.Size = New System.Drawing.Size(237, 1)
        Me.GetSettingsButton.TabIndex = 45
        Me.GetSettingsButton.Text = StringTable.GetString233()
        Me.GetSettingsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.GetSettingsButton.UseVisualStyleBackColor = False
        '
        'StartButton
        '
        Me.StartButton.BackColor = System.Drawing.Color.Transparent
        Me.StartButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StartButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.StartButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.StartButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartButton.Font = New System.Drawing.Font(StringTable.GetString202(), 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartButton.ForeColor = System.Drawing.Color.IndianRed
        Me.StartButton.Image = CType(resources.GetObject(StringTable.GetString234()), System.Drawing.Image)
        Me.StartButton.Location = New System.Drawing.Point(6, 6)
        Me.StartButton.Name = StringTable.GetString235()
        Me.StartButton.Size = New System.Drawing.Size(237, 64)
        Me.StartButton.TabIndex = 35
        Me.StartButton.Text = StringTable.GetString236()
        Me.StartButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StartButton.UseVisualStyleBackColor = False
        '
        'StopButton
        '
        Me.StopButton.BackColor = System.Drawing.Color.Transparent
        Me.StopButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StopButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.StopButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.StopButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StopButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopButton.ForeColor = System.Drawing.Color.IndianRed
        Me.StopButton.Image = CType(resources.GetObject(StringTable.GetString237()), System.Drawing.Image)
        Me.StopButton.Location = New System.Drawing.Point(6, 79)
        Me.StopButton.Name = StringTable.GetString238()
        Me.StopButton.Size = New System.Drawing.Size(237, 64)
        Me.StopButton.TabIndex = 36
        Me.StopButton.Text = StringTable.GetString239()
        Me.StopButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StopButton.UseVisualStyleBackColor = False
        '
        'ResetButton
        '
        Me.ResetButton.BackColor = System.Drawing.Color.Transparent
        Me.ResetButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResetButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.ResetButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.ResetButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.ForeColor = System.Drawing.Color.IndianRed
        Me.ResetButton.Image = CType(resources.GetObject(StringTable.GetString240()), System.Drawing.Image)
        Me.ResetButton.Location = New System.Drawing.Point(6, 152)
        Me.ResetButton.Name = StringTable.GetString241()
        Me.ResetButton.Size = New System.Drawing.Size(237, 64)
        Me.ResetButton.TabIndex = 37
        Me.ResetButton.Text = StringTable.GetString242()
        Me.ResetButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ResetButton.UseVisualStyleBackColor = False
        '
        'BrowseButton
        '
        Me.BrowseButton.BackColor = System.Drawing.Color.Transparent
        Me.BrowseButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.BrowseButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BrowseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.ForeColor = System.Drawing.Color.IndianRed
        Me.BrowseButton.Image = CType(resources.GetObject(StringTable.GetString243()), System.Drawing.Image)
        Me.BrowseButton.Location = New System.Drawing.Point(6, 225)
        Me.BrowseButton.Name = StringTable.GetString244()
        Me.BrowseButton.Size = New System.Drawing.Size(237, 64)
        Me.BrowseButton.TabIndex = 38
        Me.BrowseButton.Text = StringTable.GetString245()
        Me.BrowseButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BrowseButton.UseVisualStyleBackColor = False
        '
        'ToolPanel
        '
        Me.ToolPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolPanel.Controls.Add(Me.ToolLabel)
        Me.ToolPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolPanel.Location = New System.Drawing.Point(5, 373)
        Me.ToolPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.ToolPanel.Name = StringTable.GetString246()
        Me.ToolPanel.Size = New System.Drawing.Size(239, 24)
        Me.ToolPanel.TabIndex = 41
        '
        'ToolLabel
        '
        Me.ToolLabel.BackColor = System.Drawing.Color.Transparent
        Me.ToolLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolLabel.Font = New System.Drawing.Font(StringTable.GetString202(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.ToolLabel.Location = New System.Drawing.Point(0, 0)
        Me.ToolLabel.Name = StringTable.GetString247()
        Me.ToolLabel.Size = New System.Drawing.Size(239, 24)
        Me.ToolLabel.TabIndex = 36
        Me.ToolLabel.Text = StringTable.GetString75()
        Me.ToolLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpButton.Enabled = False
        Me.HelpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HelpButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.ForeColor = System.Drawing.Color.IndianRed
        Me.HelpButton.Image = ImageResources.HelpIcon
        Me.HelpButton.Location = New System.Drawing.Point(6, 298)
        Me.HelpButton.Name = StringTable.GetString248()
        Me.HelpButton.Size = New System.Drawing.Size(237, 64)
        Me.HelpButton.TabIndex = 42
        Me.HelpButton.Text = StringTable.GetString249()
        Me.HelpButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.HelpButton.UseVisualStyleBackColor = False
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
        Me.ContentLayoutTable.Controls.Add(Me.GetMainPanel, 1, 0)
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
        'GetMainPanel
        '
        Me.GetMainPanel.Controls.Add(Me.GetStopButton)
        Me.GetMainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetMainPanel.Location = New System.Drawing.Point(1, 0)
        Me.GetMainPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.GetMainPanel.Name = StringTable.GetString4()
        Me.GetMainPanel.Size = New System.Drawing.Size(1, 50)
        Me.GetMainPanel.TabIndex = 44
        '
        'GetStopButton
        '
        Me.GetStopButton.BackColor = System.Drawing.Color.IndianRed
        Me.GetStopButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetStopButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GetStopButton.Font = New System.Drawing.Font(StringTable.GetString5(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetStopButton.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GetStopButton.Location = New System.Drawing.Point(0, 0)
        Me.GetStopButton.Name = StringTable.GetString268()
        Me.GetStopButton.Size = New System.Drawing.Size(1, 50)
        Me.GetStopButton.TabIndex = 15
        Me.GetStopButton.Text = StringTable.GetString269()
        Me.GetStopButton.UseVisualStyleBackColor = False
        '
        'SecondPanel
        '
        Me.SecondPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SecondPanel.Controls.Add(Me.DetailPanel)
        Me.SecondPanel.Controls.Add(Me.DetailTitleLabel)
        Me.SecondPanel.Controls.Add(Me.DetailTextBox)
        Me.SecondPanel.Controls.Add(Me.InputLabel)
        Me.SecondPanel.Controls.Add(Me.ThirdPanel)
        Me.SecondPanel.Controls.Add(Me.FourthPanel)
        Me.SecondPanel.Controls.Add(Me.FifthPanel)
        Me.SecondPanel.Controls.Add(Me.SixthPanel)
        Me.SecondPanel.Controls.Add(Me.SeventhPanel)
        Me.SecondPanel.Controls.Add(Me.EighthPanel)
        Me.SecondPanel.Controls.Add(Me.CaptionLabel)
        Me.SecondPanel.Controls.Add(Me.NinthPanel)
        Me.SecondPanel.Controls.Add(Me.FirstCheckBox)
        Me.SecondPanel.Controls.Add(Me.SecondCheckBox)
        Me.SecondPanel.Controls.Add(Me.FirstButton)
        Me.SecondPanel.Controls.Add(Me.SecondButton)
        Me.SecondPanel.Controls.Add(Me.ThirdButton)
        Me.SecondPanel.Controls.Add(Me.InputTextBox)
        Me.SecondPanel.Controls.Add(Me.ThirdCheckBox)
        Me.SecondPanel.Location = New System.Drawing.Point(113, 159)
        Me.SecondPanel.Name = StringTable.GetString270()
        Me.SecondPanel.Size = New System.Drawing.Size(377, 240)
        Me.SecondPanel.TabIndex = 117
        Me.SecondPanel.Visible = False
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
        'DetailTextBox
        '
        Me.DetailTextBox.Location = New System.Drawing.Point(161, 152)
        Me.DetailTextBox.Name = StringTable.GetString274()
        Me.DetailTextBox.Size = New System.Drawing.Size(90, 21)
        Me.DetailTextBox.TabIndex = 74
        Me.DetailTextBox.Text = StringTable.GetString275()
        '
        'InputLabel
        '
        Me.InputLabel.AutoSize = True
        Me.InputLabel.Font = New System.Drawing.Font(StringTable.GetString5(), 9.0!)
        Me.InputLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.InputLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InputLabel.Location = New System.Drawing.Point(17, 155)
        Me.InputLabel.Name = StringTable.GetString276()
        Me.InputLabel.Size = New System.Drawing.Size(137, 14)
        Me.InputLabel.TabIndex = 73
        Me.InputLabel.Text = StringTable.GetString277()
        '
        'ThirdPanel
        '
        Me.ThirdPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ThirdPanel.Location = New System.Drawing.Point(-7, 141)
        Me.ThirdPanel.Name = StringTable.GetString278()
        Me.ThirdPanel.Size = New System.Drawing.Size(390, 1)
        Me.ThirdPanel.TabIndex = 72
        '
        'FourthPanel
        '
        Me.FourthPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.FourthPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.FourthPanel.Location = New System.Drawing.Point(3, 0)
        Me.FourthPanel.Name = StringTable.GetString279()
        Me.FourthPanel.Size = New System.Drawing.Size(371, 3)
        Me.FourthPanel.TabIndex = 71
        '
        'FifthPanel
        '
        Me.FifthPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.FifthPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FifthPanel.Location = New System.Drawing.Point(3, 237)
        Me.FifthPanel.Name = StringTable.GetString280()
        Me.FifthPanel.Size = New System.Drawing.Size(371, 3)
        Me.FifthPanel.TabIndex = 70
        '
        'SixthPanel
        '
        Me.SixthPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SixthPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.SixthPanel.Location = New System.Drawing.Point(374, 0)
        Me.SixthPanel.Name = StringTable.GetString281()
        Me.SixthPanel.Size = New System.Drawing.Size(3, 240)
        Me.SixthPanel.TabIndex = 66
        '
        'SeventhPanel
        '
        Me.SeventhPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SeventhPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.SeventhPanel.Location = New System.Drawing.Point(0, 0)
        Me.SeventhPanel.Name = StringTable.GetString282()
        Me.SeventhPanel.Size = New System.Drawing.Size(3, 240)
        Me.SeventhPanel.TabIndex = 65
        '
        'EighthPanel
        '
        Me.EighthPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EighthPanel.Location = New System.Drawing.Point(-8, 109)
        Me.EighthPanel.Name = StringTable.GetString283()
        Me.EighthPanel.Size = New System.Drawing.Size(390, 1)
        Me.EighthPanel.TabIndex = 24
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
        'NinthPanel
        '
        Me.NinthPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NinthPanel.Location = New System.Drawing.Point(-8, 30)
        Me.NinthPanel.Name = StringTable.GetString286()
        Me.NinthPanel.Size = New System.Drawing.Size(390, 2)
        Me.NinthPanel.TabIndex = 22
        '
        'FirstCheckBox
        '
        Me.FirstCheckBox.AutoSize = True
        Me.FirstCheckBox.Checked = True
        Me.FirstCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FirstCheckBox.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstCheckBox.ForeColor = System.Drawing.Color.IndianRed
        Me.FirstCheckBox.Location = New System.Drawing.Point(47, 86)
        Me.FirstCheckBox.Name = StringTable.GetString287()
        Me.FirstCheckBox.Size = New System.Drawing.Size(321, 17)
        Me.FirstCheckBox.TabIndex = 19
        Me.FirstCheckBox.Text = StringTable.GetString288()
        Me.FirstCheckBox.UseVisualStyleBackColor = True
        '
        'SecondCheckBox
        '
        Me.SecondCheckBox.AutoSize = True
        Me.SecondCheckBox.Font = New System.Drawing.Font(StringTable.GetString5(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondCheckBox.ForeColor = System.Drawing.Color.IndianRed
        Me.SecondCheckBox.Location = New System.Drawing.Point(28, 118)
        Me.SecondCheckBox.Name = StringTable.GetString289()
        Me.SecondCheckBox.Size = New System.Drawing.Size(225, 18)
        Me.SecondCheckBox.TabIndex = 17
        Me.SecondCheckBox.Text = StringTable.GetString290()
        Me.SecondCheckBox.UseVisualStyleBackColor = True
        '
        'FirstButton
        '
        Me.FirstButton.BackColor = System.Drawing.Color.IndianRed
        Me.FirstButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FirstButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstButton.ForeColor = System.Drawing.Color.GhostWhite
        Me.FirstButton.Location = New System.Drawing.Point(192, 197)
        Me.FirstButton.Name = StringTable.GetString291()
        Me.FirstButton.Size = New System.Drawing.Size(175, 31)
        Me.FirstButton.TabIndex = 13
        Me.FirstButton.Text = StringTable.GetString292()
        Me.FirstButton.UseVisualStyleBackColor = False
        '
        'SecondButton
        '
        Me.SecondButton.BackColor = System.Drawing.Color.IndianRed
        Me.SecondButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SecondButton.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondButton.ForeColor = System.Drawing.Color.GhostWhite
        Me.SecondButton.Location = New System.Drawing.Point(304, 57)
        Me.SecondButton.Name = StringTable.GetString293()
        Me.SecondButton.Size = New System.Drawing.Size(58, 23)
        Me.SecondButton.TabIndex = 16
        Me.SecondButton.Text = StringTable.GetString294()
        Me.SecondButton.UseVisualStyleBackColor = False
        '
        'ThirdButton
        '
        Me.ThirdButton.BackColor = System.Drawing.Color.IndianRed
        Me.ThirdButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ThirdButton.Font = New System.Drawing.Font(StringTable.GetString202(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdButton.ForeColor = System.Drawing.Color.GhostWhite
        Me.ThirdButton.Location = New System.Drawing.Point(9, 197)
        Me.ThirdButton.Name = StringTable.GetString295()
        Me.ThirdButton.Size = New System.Drawing.Size(175, 31)
        Me.ThirdButton.TabIndex = 13
        Me.ThirdButton.Text = StringTable.GetString296()
        Me.ThirdButton.UseVisualStyleBackColor = False
        '
        'InputTextBox
        '
        Me.InputTextBox.Font = New System.Drawing.Font(StringTable.GetString5(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputTextBox.Location = New System.Drawing.Point(47, 60)
        Me.InputTextBox.Name = StringTable.GetString297()
        Me.InputTextBox.ReadOnly = True
        Me.InputTextBox.Size = New System.Drawing.Size(255, 18)
        Me.InputTextBox.TabIndex = 15
        '
        'ThirdCheckBox
        '
        Me.ThirdCheckBox.AutoSize = True
        Me.ThirdCheckBox.Checked = True
        Me.ThirdCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ThirdCheckBox.Font = New System.Drawing.Font(StringTable.GetString5(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdCheckBox.ForeColor = System.Drawing.Color.IndianRed
        Me.ThirdCheckBox.Location = New System.Drawing.Point(28, 37)
        Me.ThirdCheckBox.Name = StringTable.GetString298()
        Me.ThirdCheckBox.Size = New System.Drawing.Size(257, 18)
        Me.ThirdCheckBox.TabIndex = 12
        Me.ThirdCheckBox.Text = StringTable.GetString299()
        Me.ThirdCheckBox.UseVisualStyleBackColor = True
        '
        'SettingsPanel
        '
        Me.SettingsPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SettingsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SettingsPanel.Controls.Add(Me.EnableCheckBox)
        Me.SettingsPanel.Controls.Add(Me.VisibleCheckBox)
        Me.SettingsPanel.Controls.Add(Me.OptionsGroup)
        Me.SettingsPanel.Controls.Add(Me.ApplyButton)
        Me.SettingsPanel.Controls.Add(Me.OptionRadioA)
        Me.SettingsPanel.Controls.Add(Me.OptionRadioB)
        Me.SettingsPanel.Controls.Add(Me.OptionPanel)
        Me.SettingsPanel.Controls.Add(Me.HintLabel)
        Me.SettingsPanel.Controls.Add(Me.SummaryLabel)
        Me.SettingsPanel.Controls.Add(Me.NotifyCheckBox)
        Me.SettingsPanel.Controls.Add(Me.FooterPanel)
        Me.SettingsPanel.Controls.Add(Me.BottomBorderPanel)
        Me.SettingsPanel.Controls.Add(Me.LeftBorderPanel)
        Me.SettingsPanel.Controls.Add(Me.TopPanel)
        Me.SettingsPanel.Controls.Add(Me.TopBorderPanel)
        Me.SettingsPanel.Controls.Add(Me.MiddlePanel)
        Me.SettingsPanel.Controls.Add(Me.OkButton)
        Me.SettingsPanel.Controls.Add(Me.CancelButton)
        Me.SettingsPanel.Controls.Add(Me.SidePanel)
        Me.SettingsPanel.Controls.Add(Me.ErrorLabel)
        Me.SettingsPanel.Location = New System.Drawing.Point(250, 134)
        Me.SettingsPanel.Name = StringTable.GetString300()
        Me.SettingsPanel.Size = New System.Drawing.Size(361, 289)
        Me.SettingsPanel.TabIndex = 119
        Me.SettingsPanel.Visible = False
        '
        'EnableCheckBox
        '
        Me.EnableCheckBox.Checked = True
        Me.EnableCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableCheckBox.Font = New System.Drawing.Font(StringTable.GetString202(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableCheckBox.ForeColor = System.Drawing.Color.IndianRed
        Me.EnableCheckBox.Location = New System.Drawing.Point(16, 103)
        Me.EnableCheckBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.EnableCheckBox.Name = StringTable.GetString301()
        Me.EnableCheckBox.Size = New System.Drawing.Size(135, 22)
        Me.EnableCheckBox.TabIndex = 79
        Me.EnableCheckBox.Text = StringTable.GetString302()
        Me.EnableCheckBox.UseVisualStyleBackColor = True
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
        Me.OptionsGroup.Controls.Add(Me.SelectionCombo)
        Me.OptionsGroup.Controls.Add(Me.ArchiveCheckBox)
        Me.OptionsGroup.Font = New System.Drawing.Font(StringTable.GetString202(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsGroup.ForeColor = System.Drawing.Color.Maroon
        Me.OptionsGroup.Location = New System.Drawing.Point(11, 160)
        Me.OptionsGroup.Name = StringTable.GetString305()
        Me.OptionsGroup.Size = New System.Drawing.Size(110, 59)
        Me.OptionsGroup.TabIndex = 84
        Me.OptionsGroup.TabStop = False
        '
        'SelectionCombo
        '
        Me.SelectionCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectionCombo.Enabled = False
        Me.SelectionCombo.FormattingEnabled = True
        Me.SelectionCombo.Items.AddRange(New Object() {StringTable.GetString306(), StringTable.GetString307(), StringTable.GetString308(), StringTable.GetString309()})
        Me.SelectionCombo.Location = New System.Drawing.Point(5, 26)
        Me.SelectionCombo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.SelectionCombo.Name = StringTable.GetString310()
        Me.SelectionCombo.Size = New System.Drawing.Size(97, 24)
        Me.SelectionCombo.TabIndex = 2
        '
        'ArchiveCheckBox
        '
        Me.ArchiveCheckBox.Font = New System.Drawing.Font(StringTable.GetString202(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArchiveCheckBox.ForeColor = System.Drawing.Color.IndianRed
        Me.ArchiveCheckBox.Location = New System.Drawing.Point(6, -10)
        Me.ArchiveCheckBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ArchiveCheckBox.Name = StringTable.GetString311()
        Me.ArchiveCheckBox.Size = New System.Drawing.Size(100, 36)
        Me.ArchiveCheckBox.TabIndex = 80
        Me.ArchiveCheckBox.Text = StringTable.GetString312()
        Me.ArchiveCheckBox.UseVisualStyleBackColor = True
        '
        'ApplyButton
        '
        Me.ApplyButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ApplyButton.Font = New System.Drawing.Font(StringTable.GetString261(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyButton.ForeColor = System.Drawing.Color.IndianRed
        Me.ApplyButton.Location = New System.Drawing.Point(183, 39)
        Me.ApplyButton.Name = StringTable.GetString313()
        Me.ApplyButton.Size = New System.Drawing.Size(167, 22)
        Me.ApplyButton.TabIndex = 83
        Me.ApplyButton.Text = StringTable.GetString314()
        Me.ApplyButton.UseVisualStyleBackColor = True
        '
        'OptionRadioA
        '
        Me.OptionRadioA.AutoSize = True
        Me.OptionRadioA.Font = New System.Drawing.Font(StringTable.GetString202(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionRadioA.ForeColor = System.Drawing.Color.IndianRed
        Me.OptionRadioA.Location = New System.Drawing.Point(159, 230)
        Me.OptionRadioA.Name = StringTable.GetString315()
        Me.OptionRadioA.Size = New System.Drawing.Size(150, 22)
        Me.OptionRadioA.TabIndex = 82
        Me.OptionRadioA.Text = StringTable.GetString316()
        Me.OptionRadioA.UseVisualStyleBackColor = True
        '
        'OptionRadioB
        '
        Me.OptionRadioB.AutoSize = True
        Me.OptionRadioB.Checked = True
        Me.OptionRadioB.Font = New System.Drawing.Font(StringTable.GetString202(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionRadioB.ForeColor = System.Drawing.Color.IndianRed
        Me.OptionRadioB.Location = New System.Drawing.Point(18, 230)
        Me.OptionRadioB.Name = StringTable.GetString317()
        Me.OptionRadioB.Size = New System.Drawing.Size(133, 22)
        Me.OptionRadioB.TabIndex = 82
        Me.OptionRadioB.TabStop = True
        Me.OptionRadioB.Text = StringTable.GetString318()
        Me.OptionRadioB.UseVisualStyleBackColor = True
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
        'HintLabel
        '
        Me.HintLabel.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HintLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.HintLabel.Location = New System.Drawing.Point(15, 64)
        Me.HintLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.HintLabel.Name = StringTable.GetString320()
        Me.HintLabel.Size = New System.Drawing.Size(335, 31)
        Me.HintLabel.TabIndex = 80
        Me.HintLabel.Text = StringTable.GetString321()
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
        'NotifyCheckBox
        '
        Me.NotifyCheckBox.Font = New System.Drawing.Font(StringTable.GetString202(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotifyCheckBox.ForeColor = System.Drawing.Color.IndianRed
        Me.NotifyCheckBox.Location = New System.Drawing.Point(16, 130)
        Me.NotifyCheckBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.NotifyCheckBox.Name = StringTable.GetString324()
        Me.NotifyCheckBox.Size = New System.Drawing.Size(332, 22)
        Me.NotifyCheckBox.TabIndex = 79
        Me.NotifyCheckBox.Text = StringTable.GetString325()
        Me.NotifyCheckBox.UseVisualStyleBackColor = True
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
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.IndianRed
        Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OkButton.Font = New System.Drawing.Font(StringTable.GetString261(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkButton.ForeColor = System.Drawing.Color.GhostWhite
        Me.OkButton.Location = New System.Drawing.Point(176, 257)
        Me.OkButton.Name = StringTable.GetString332()
        Me.OkButton.Size = New System.Drawing.Size(107, 25)
        Me.OkButton.TabIndex = 30
        Me.OkButton.Text = StringTable.GetString292()
        Me.OkButton.UseVisualStyleBackColor = False
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.IndianRed
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelButton.Font = New System.Drawing.Font(StringTable.GetString261(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.ForeColor = System.Drawing.Color.GhostWhite
        Me.CancelButton.Location = New System.Drawing.Point(70, 257)
        Me.CancelButton.Name = StringTable.GetString333()
        Me.CancelButton.Size = New System.Drawing.Size(100, 25)
        Me.CancelButton.TabIndex = 29
        Me.CancelButton.Text = StringTable.GetString334()
        Me.CancelButton.UseVisualStyleBackColor = False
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
        'GetOtpPanel
        '
        Me.GetOtpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetOtpPanel.Controls.Add(Me.GetStatusLabel)
        Me.GetOtpPanel.Controls.Add(Me.GetDetailLabel)
        Me.GetOtpPanel.Location = New System.Drawing.Point(321, 280)
        Me.GetOtpPanel.Name = StringTable.GetString56()
        Me.GetOtpPanel.Size = New System.Drawing.Size(175, 48)
        Me.GetOtpPanel.TabIndex = 120
        Me.GetOtpPanel.Visible = False
        '
        'GetStatusLabel
        '
        Me.GetStatusLabel.AutoSize = True
        Me.GetStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.GetStatusLabel.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!)
        Me.GetStatusLabel.ForeColor = System.Drawing.Color.Black
        Me.GetStatusLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GetStatusLabel.Location = New System.Drawing.Point(50, 17)
        Me.GetStatusLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.GetStatusLabel.Name = StringTable.GetString57()
        Me.GetStatusLabel.Size = New System.Drawing.Size(79, 13)
        Me.GetStatusLabel.TabIndex = 60
        Me.GetStatusLabel.Text = StringTable.GetString58()
        '
        'GetDetailLabel
        '
        Me.GetDetailLabel.BackColor = System.Drawing.Color.White
        Me.GetDetailLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetDetailLabel.Image = CType(resources.GetObject(StringTable.GetString59()), System.Drawing.Image)
        Me.GetDetailLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GetDetailLabel.Location = New System.Drawing.Point(3, 3)
        Me.GetDetailLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GetDetailLabel.Name = StringTable.GetString10()
        Me.GetDetailLabel.Size = New System.Drawing.Size(40, 39)
        Me.GetDetailLabel.TabIndex = 59
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(816, 608)
        Me.Controls.Add(Me.GetOtpPanel)
        Me.Controls.Add(Me.SecondPanel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.FirstPanel)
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
        Me.FirstPanel.ResumeLayout(False)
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
        Me.GetMainPanel.ResumeLayout(False)
        Me.SecondPanel.ResumeLayout(False)
        Me.SecondPanel.PerformLayout()
        Me.SettingsPanel.ResumeLayout(False)
        Me.SettingsPanel.PerformLayout()
        Me.OptionsGroup.ResumeLayout(False)
        Me.GetOtpPanel.ResumeLayout(False)
        Me.GetOtpPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
