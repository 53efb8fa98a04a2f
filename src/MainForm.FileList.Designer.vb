Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label3 As Label
    Friend WithEvents ButtonLayoutTable As TableLayoutPanel
    Friend WithEvents StartButton As Button
    Friend WithEvents StopButton As Button
    Friend WithEvents ResetButton As Button
    Friend WithEvents BrowseButton As Button
    Friend WithEvents ToolPanel As Panel
    Friend WithEvents ToolLabel As Label
    Friend WithEvents ItemList As ListView
    Friend WithEvents NameColumn As ColumnHeader
    Friend WithEvents PathColumn As ColumnHeader
    Friend WithEvents StatusColumn As ColumnHeader
    Friend WithEvents MainStatusStrip As StatusStrip
    Friend WithEvents StatusMessageLabel As ToolStripStatusLabel
    Friend WithEvents StatusCountLabel As ToolStripStatusLabel
    Friend WithEvents StatusTimeLabel As ToolStripStatusLabel
    Friend WithEvents CloseButton As Button
    Friend Shadows WithEvents HelpButton As Button
    Friend WithEvents DetailPanel As Panel
    Friend WithEvents DetailTitleLabel As Label
    Friend WithEvents DetailTextBox As TextBox
    Friend WithEvents InputLabel As Label
    Friend WithEvents SettingsPanel As Panel
    Private WithEvents EnableCheckBox As CheckBox
    Friend WithEvents VisibleCheckBox As CheckBox
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents SelectionCombo As ComboBox
    Private WithEvents ArchiveCheckBox As CheckBox
    Friend WithEvents ApplyButton As Button
    Friend WithEvents OptionRadioA As RadioButton
    Friend WithEvents OptionRadioB As RadioButton
    Friend WithEvents OptionPanel As Panel
    Friend WithEvents HintLabel As Label
    Friend WithEvents SummaryLabel As Label
    Private WithEvents NotifyCheckBox As CheckBox
    Friend WithEvents BottomBorderPanel As Panel
    Friend WithEvents LeftBorderPanel As Panel
    Friend WithEvents TopPanel As Panel
    Friend WithEvents TopBorderPanel As Panel
    Friend WithEvents MiddlePanel As Panel
    Friend WithEvents OkButton As Button
    Friend Shadows WithEvents CancelButton As Button
    Friend WithEvents SidePanel As Panel
    Friend WithEvents ErrorLabel As Label
    Friend WithEvents ContentPanel As Panel
    Friend WithEvents ContentLayoutTable As TableLayoutPanel
    Friend WithEvents CategoryPanel As Panel
    Friend WithEvents CategoryCombo As ComboBox
    Friend WithEvents CategoryLabel As Label
    Friend WithEvents FilterPanel As Panel
    Friend WithEvents ProgressLabel As Label
    Friend WithEvents DescriptionLabel As Label
    Friend WithEvents ArrowLabel As Label
    Friend WithEvents HeaderPanel As Panel
    Friend WithEvents GetSettingsButton As Button
    Friend WithEvents GetMainPanel As Panel
    Friend WithEvents GetStopButton As Button
    Friend WithEvents GetOtpPanel As Panel
    Friend WithEvents GetStatusLabel As Label
    Friend WithEvents GetDetailLabel As Label
End Class
