' Declares, as one part of a partial Windows Forms class, the state and the controls of a window
' for finding and replacing text across files by regular expression. Class-level fields keep the
' search and replace text, a Regex with its current Match, the current and output folders, and
' counters for files, lines and matches. They also hold timing values and two objects typed
' Object. The WithEvents control fields let handlers in other parts of the class bind through
' Handles clauses. Two BackgroundWorker fields let work run off the UI thread, while the Timer
' ticks on it.
Imports System.Text.RegularExpressions
Imports System.ComponentModel

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " VariableDeclaration "

    ''' <summary>
    ''' Fields declared with Dim at class level are Private. Until they are assigned, the Integer
    ''' fields here start at 0 and the String fields start as Nothing.
    ''' </summary>
    Dim _comboIndex As Integer
    Dim _totalCount As Integer
    Dim _searchText As String
    Dim _replaceText As String
    ''' <summary>
    ''' Holds the most recent System.Text.RegularExpressions.Match. It stays Nothing until a match
    ''' is stored, so check it before reading Index or Value.
    ''' </summary>
    Dim _currentMatch As Match
    Dim _currentFileName As String
    ''' <summary>
    ''' Keeping one Regex instance means its pattern is parsed once, not again for each file or line
    ''' it is applied to.
    ''' </summary>
    Dim _searchRegex As Regex
    Dim _searchPattern As String
    Dim _currentFolder As String
    Dim _outputFolder As String
    Dim _fileIndex As Integer
    Dim _fileTotal As Integer
    Dim _lineNumber As Integer

    Dim _fileSuffix As String
    Dim CurrentIndex As Integer
    Dim ProcessedCount As Integer
    ''' <summary>
    ''' Subtracting StartTime from EndTime yields the TimeSpan type held in Elapsed. For example, a
    ''' start 90 seconds before the end gives an Elapsed.TotalSeconds of 90.
    ''' </summary>
    Private StartTime As DateTime
    Private EndTime As DateTime
    Private Elapsed As TimeSpan
    Dim _elapsedText As String
    Dim _progressValue As Integer
    ''' <summary>
    ''' The array stays Nothing until assigned, so reading its Length or looping over it before then
    ''' throws.
    ''' </summary>
    Dim _foundFiles() As String

    Dim _currentItem As ListViewItem
    ''' <summary>
    ''' _comBook and _comApp are typed Object. With Option Strict Off, member calls on them are
    ''' resolved at run time rather than checked at compile time.
    ''' </summary>
    Dim _comBook As Object
    Dim _originalText As String
    Dim _comApp As Object
    ''' <summary>
    ''' FindOptions declares no members, so this field carries no settings. It is Nothing until an
    ''' instance is assigned.
    ''' </summary>
    Dim _findOptions As FindOptions

#End Region

    ''' <summary>
    ''' Holds the non-visual components that the designer code adds to the form.
    ''' </summary>
    Private _components As IContainer

    Friend WithEvents _fileOpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _folderBrowseDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents _colorPickDialog As System.Windows.Forms.ColorDialog
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread. Its handler may update controls
    ''' directly, but the window cannot respond while the handler runs.
    ''' </summary>
    Friend WithEvents _progressTimer As System.Windows.Forms.Timer
    Friend WithEvents _replaceContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _replaceProcessMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _replaceTextCaseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _replaceMultiLineMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _findProcessMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findTextCaseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findAllDirectoriesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findAllLinesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findMultiLineMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findAnyCaseMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A BackgroundWorker raises DoWork on a thread-pool thread, where controls must not be
    ''' touched. When RunWorkerAsync is called from the UI thread, ProgressChanged and
    ''' RunWorkerCompleted are raised back on that thread.
    ''' </summary>
    Friend WithEvents _fileWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents _myBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents _processPanel As System.Windows.Forms.Panel
    Friend WithEvents _panel4 As System.Windows.Forms.Panel
    Friend WithEvents _panel66 As System.Windows.Forms.Panel
    Friend WithEvents _panel65 As System.Windows.Forms.Panel
    Friend WithEvents _panel64 As System.Windows.Forms.Panel
    Friend WithEvents _panel63 As System.Windows.Forms.Panel
    Friend WithEvents _panel13 As System.Windows.Forms.Panel
    Friend WithEvents _label4 As System.Windows.Forms.Label
    Friend WithEvents _panel8 As System.Windows.Forms.Panel
    Friend WithEvents _processButton As System.Windows.Forms.Button
    Friend WithEvents _mainTableLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _fileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _startFindReplaceMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _activateMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _toolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _tableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _filesPanel As System.Windows.Forms.Panel
    Friend WithEvents _tableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _panel31 As System.Windows.Forms.Panel
    Friend WithEvents _filesListView As System.Windows.Forms.ListView
    Friend WithEvents _columnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents _columnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents _columnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents _statusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents _statusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _statusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _panel6 As System.Windows.Forms.Panel
    Friend WithEvents _label18 As System.Windows.Forms.Label
    Friend WithEvents _searchDirectoryPanel As System.Windows.Forms.Panel
    Friend WithEvents _allFilesSerialCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _showSerialCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _optionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _panel82 As System.Windows.Forms.Panel
    Friend WithEvents _label64 As System.Windows.Forms.Label
    Friend WithEvents _wordFilesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _panel10 As System.Windows.Forms.Panel
    Friend WithEvents _panel14 As System.Windows.Forms.Panel
    Friend WithEvents _panel27 As System.Windows.Forms.Panel
    Friend WithEvents _panel79 As System.Windows.Forms.Panel
    Friend WithEvents _panel80 As System.Windows.Forms.Panel
    Friend WithEvents _panel81 As System.Windows.Forms.Panel
    Friend WithEvents _cancelSerialButton As System.Windows.Forms.Button
    Friend WithEvents _panel83 As System.Windows.Forms.Panel
    Friend WithEvents _label63 As System.Windows.Forms.Label
    Friend WithEvents _panel1 As System.Windows.Forms.Panel
    Friend WithEvents _tableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _panel5 As System.Windows.Forms.Panel
    Friend WithEvents _comboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents _label1 As System.Windows.Forms.Label
    Friend WithEvents _panel2 As System.Windows.Forms.Panel
    Friend WithEvents _statusProLabel As System.Windows.Forms.Label
    Friend WithEvents _processStatusLabel As System.Windows.Forms.Label
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _mainPanel2 As System.Windows.Forms.Panel
    Friend WithEvents _label6 As System.Windows.Forms.Label

End Class

''' <summary>
''' Declares no fields or methods, so an instance holds no state beyond its identity.
''' </summary>
Friend Class FindOptions
End Class
