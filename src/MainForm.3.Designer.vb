Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label3 As Label
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents StartButton As Button
    Friend WithEvents StopButton As Button
    Friend WithEvents ResetButton As Button
    Friend WithEvents ClearFileListButton As Button
    Friend WithEvents ToolPanel As Panel
    Friend WithEvents FilesLabel As Label
    Friend WithEvents ItemList As ListView
    Friend WithEvents NameColumn As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents StatusStrip As StatusStrip
    Friend WithEvents StatusMessageLabel As ToolStripStatusLabel
    Friend WithEvents StatusCountLabel As ToolStripStatusLabel
    Friend WithEvents StatusTimeLabel As ToolStripStatusLabel
    Friend WithEvents CloseButton As Button
    Friend Shadows WithEvents HelpButton As Button
    Friend WithEvents DetailPanel As Panel
    Friend WithEvents DetailTitleLabel As Label
    Friend WithEvents SuffixTextBox As TextBox
    Friend WithEvents InputLabel As Label
    Friend WithEvents SearchDirectoryPanel As Panel
    Private WithEvents EnableCheckBox As CheckBox
    Friend WithEvents VisibleCheckBox As CheckBox
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents SelectionCombo As ComboBox
    Private WithEvents ArchiveCheckBox As CheckBox
    Friend WithEvents ApplyButton As Button
    Friend WithEvents OptionRadioA As RadioButton
    Friend WithEvents OptionRadioB As RadioButton
    Friend WithEvents OptionPanel As Panel
    Friend WithEvents SelectedDirectoryLabel As Label
    Friend WithEvents SummaryLabel As Label
    Private WithEvents NotifyCheckBox As CheckBox
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Panel27 As Panel
    Friend WithEvents TopPanel As Panel
    Friend WithEvents Panel80 As Panel
    Friend WithEvents MiddlePanel As Panel
    Friend WithEvents CancelSerialButton As Button
    Friend Shadows WithEvents CancelButton As Button
    Friend WithEvents SidePanel As Panel
    Friend WithEvents ErrorLabel As Label
    Friend WithEvents ContentPanel As Panel
    Friend WithEvents ContentLayoutTable As TableLayoutPanel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents CategoryCombo As ComboBox
    Friend WithEvents CategoryLabel As Label
    Friend WithEvents FilterPanel As Panel
    Friend WithEvents StatusProLabel As Label
    Friend WithEvents DescriptionLabel As Label
    Friend WithEvents Label11 As Label
End Class
