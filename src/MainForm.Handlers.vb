' Builds and processes a list of presentation files in the main window. Files come from a
' multi-select dialog or from a folder scan that can cover every subfolder. Each listed file is
' then opened through a late-bound COM application and saved under a new name in OpenDocument
' presentation format. Scanning and converting run on ScanWorker and ConvertWorker while the UI
' thread pumps Application.DoEvents until each worker is done, so fields such as _foundFiles,
' _sourceFileName, _currentItem and _errorOccurred pass the work between threads. Worker code
' reaches controls only through AddListItem and SetItemProperty, and both the scan and the convert
' loop poll CancelRequested.
Imports System.IO
Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports GetAllFiles
Imports App.Strings

Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Set on ConvertWorker's thread by ProcessSelectedFile and read, then reset to False, by
    ''' ProcessItems after each item, so one failure does not mark the next file.
    ''' </summary>
    Private _errorOccurred As Boolean = False
    Private _replacementPairs(,) As String = New String(0, 0) {}
    ''' <summary>
    ''' Client-area point where the left button went down; (0, 0) means no drag is in progress,
    ''' which OnFormMouseMove relies on.
    ''' </summary>
    Public ClickLocation As New Point
    Private IsLoaded As Boolean = False
    ''' <summary>
    ''' Cleared at the start of each scan or conversion, set by OnStopClick or by the item cap in
    ''' AddFilesToList, and polled inside the scan and convert loops.
    ''' </summary>
    Public CancelRequested As Boolean = False
    Public ExcludeHidden As Boolean = False
    Public KeepOriginal As Boolean = False
    Public CaseSensitive As Boolean = False
    Public AutoSort As Boolean = False
    Private IsDirty As Boolean = False
    ''' <summary>
    ''' Path of the file being converted, set by ProcessItems before each ConvertWorker run and read
    ''' by ProcessSelectedFile and SendFileToComApp on the worker thread.
    ''' </summary>
    Private _sourceFileName As String = StringTable.GetString37()
    Private _currentExtension As String = StringTable.GetString37()
    Private _defaultPath As String = StringTable.GetString37()

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Convert Multiple Files "
    ''' <summary>
    ''' Runs AddFilesToList directly on the UI thread, unlike ScanFolder, which hands the same work
    ''' to ScanWorker.
    ''' </summary>
    Private Sub SelectFiles()
        OpenFileChooser.Multiselect = True
        OpenFileChooser.Filter = StringTable.GetString72()
        OpenFileChooser.FileName = Nothing
        OpenFileChooser.ShowDialog()
        ' When the dialog is cancelled no names are returned, so the length check below ends the
        ' method before any panel is shown.
        _foundFiles = OpenFileChooser.FileNames

        If _foundFiles.Length = 0 Then
            Exit Sub
        End If

        ProgressLabel.Text = StringTable.GetString73()
        StatusTimeLabel.Text = StringTable.GetString74()

        ' Widening these panels shows the progress and stop areas, and DoEvents lets them paint
        ' before the list is filled; they go back to width 0 when the fill is done.
        FilterPanel.Width = 300
        StopPanel.Width = 150
        Application.DoEvents()

        ' BeginUpdate suspends list redraws while items are added and must be matched by the
        ' EndUpdate at the end.
        ItemList.BeginUpdate()

        If _foundFiles.Length > 0 Then
            AddFilesToList()
            _foundFiles = Nothing
        End If
        FilesLabel.Text = StringTable.GetString75() & ItemList.Items.Count
        FilterPanel.Width = 0
        StopPanel.Width = 0
        ItemList.EndUpdate()
    End Sub
    Private Sub OnOpenFilesClick(ByVal sender As Object, ByVal e As EventArgs) Handles AddFilesButton.Click, AddFilesMenuItem.Click
        ConvertPanel.Visible = False
        SelectFiles()
        ProgressLabel.Text = StringTable.GetString37()
        StatusTimeLabel.Text = StringTable.GetString76()
    End Sub
    ''' <summary>
    ''' Appends the paths in _foundFiles to ItemList. It can run on ScanWorker's thread, which is
    ''' why every control change goes through AddListItem or SetItemProperty.
    ''' </summary>
    Private Sub AddFilesToList()
        ' With On Error Resume Next, a statement that fails is skipped and the loop goes on to the
        ' next statement, so one bad path does not end the fill.
        On Error Resume Next
        CancelRequested = False
        Dim i As Integer
        Dim maxfiles As Integer = _foundFiles.Length - 1
        Dim currentcount As Object
        Dim FullPath As String
        Dim displayName As String
        Dim prefix As String
        Dim ExtensionSource As String

        ' When AppSettings.Flag is False the list is capped at 5 items. This check stops before
        ' the loop and also sets CancelRequested, so a ScanFolder walk over subfolders also stops.
        If AppSettings.Flag = False Then
            If ItemList.Items.Count >= 5 Then
                MsgBox(StringTable.GetString77(), MsgBoxStyle.OkOnly)
                CancelRequested = True
                Exit Sub
            End If
        End If
        ' Running count shown in the status text. It starts at the number of items already listed
        ' and rises once for each file that passes the prefix check, even if its extension is
        ' rejected.
        currentcount = ItemList.Items.Count

        ' Example with 3 listed items and files a.ppt, b.txt, c.ppt: the status shows 3, 4, then
        ' 5, but only a.ppt and c.ppt are added.
        For i = 0 To maxfiles
            Application.DoEvents()
            If AppSettings.Flag = False Then
                If ItemList.Items.Count >= 5 Then
                    MsgBox(StringTable.GetString78(), MsgBoxStyle.OkOnly)
                    Exit For
                End If

            End If
            ' Passing StatusTimeLabel as both arguments makes the label itself decide whether the
            ' text must be set through Invoke.
            SetItemProperty(StatusTimeLabel, StatusTimeLabel, StringTable.GetString79() & currentcount & StringTable.GetString80() & StringTable.GetString81())
            If CancelRequested Then Exit Sub
            FullPath = _foundFiles(i)

            displayName = System.IO.Path.GetFileName(FullPath)
            ' Mid is 1-based, so this takes the first two characters of the file name, or fewer if
            ' the name is shorter.
            prefix = Mid(displayName, 1, 2)

            ' A file whose name starts with this prefix is skipped before the counter is raised.
            If prefix = StringTable.GetString82() Then Continue For

            ' The extension is lowercased before the comparison, so the case of the file's
            ' extension does not matter; files with any other extension are not added.
            ExtensionSource = System.IO.Path.GetExtension(FullPath).ToLower
            If ExtensionSource = StringTable.GetString83() Or ExtensionSource = StringTable.GetString84() Then
                AddListItem(ItemList, 0, displayName, FullPath)
            End If
            currentcount += 1
        Next
    End Sub

    ''' <summary>
    ''' These delegate signatures match AddListItem and SetItemProperty, so both methods can pass
    ''' themselves to Me.Invoke.
    ''' </summary>
    Private Delegate Sub AddItemHandler(ByVal sender As Object, ByVal id As Integer, ByVal displayname As String, ByVal SourceFullPath As String)
    Private Delegate Sub ItemEventHandler(ByVal sender As Object, ByVal target As Object, ByVal text As String)

    ''' <summary>
    ''' When the property read from sender is True, the same call is sent again through Me.Invoke
    ''' with the same arguments and runs on the form's thread; otherwise the item is added directly.
    ''' </summary>
    Private Sub AddListItem(ByVal sender As Object, ByVal id As Integer, ByVal displayname As String, ByVal SourceFullPath As String)
        If CallByName(sender, StringTable.GetString85(), CallType.Get) Then
            Dim d As New AddItemHandler(AddressOf AddListItem)
            Me.Invoke(d, New Object() {sender, id, displayname, SourceFullPath})
        Else
            ' Lookup by SourceFullPath on a collection property of sender; the add step below runs
            ' only when the lookup returns False.
            Dim retval As Object = CallByName(CallByName(sender, StringTable.GetString86(), CallType.Get), StringTable.GetString87(), CallType.Get, SourceFullPath)

            If retval = False Then
                CallByName(CallByName(sender, StringTable.GetString86(), CallType.Get), StringTable.GetString88(), CallType.Method, SourceFullPath, displayname, id)
                ' Each of these four calls re-reads the collection count and uses count - 1, so
                ' all four address the item just appended. They add SourceFullPath first, then
                ' three table values, in this order.
                CallByName(CallByName(CallByName(sender, StringTable.GetString89(), CallType.Get, CallByName(CallByName(sender, StringTable.GetString86(), CallType.Get), StringTable.GetString90(), CallType.Get) - 1), StringTable.GetString91(), CallType.Get), StringTable.GetString92(), CallType.Method, SourceFullPath)
                CallByName(CallByName(CallByName(sender, StringTable.GetString89(), CallType.Get, CallByName(CallByName(sender, StringTable.GetString86(), CallType.Get), StringTable.GetString90(), CallType.Get) - 1), StringTable.GetString91(), CallType.Get), StringTable.GetString92(), CallType.Method, StringTable.GetString37())
                CallByName(CallByName(CallByName(sender, StringTable.GetString89(), CallType.Get, CallByName(CallByName(sender, StringTable.GetString86(), CallType.Get), StringTable.GetString90(), CallType.Get) - 1), StringTable.GetString91(), CallType.Get), StringTable.GetString92(), CallType.Method, StringTable.GetString37())
                CallByName(CallByName(CallByName(sender, StringTable.GetString89(), CallType.Get, CallByName(CallByName(sender, StringTable.GetString86(), CallType.Get), StringTable.GetString90(), CallType.Get) - 1), StringTable.GetString91(), CallType.Get), StringTable.GetString92(), CallType.Method, StringTable.GetString37())
            End If
        End If
    End Sub
    ''' <summary>
    ''' sender and target are separate because the target, such as a list subitem, may have no
    ''' thread check of its own. ProcessSelectedFile passes ItemList as sender for this reason.
    ''' </summary>
    Private Sub SetItemProperty(ByVal sender As Object, ByVal target As Object, ByVal text As String)
        If CallByName(sender, StringTable.GetString85(), CallType.Get) Then
            Dim d As New ItemEventHandler(AddressOf SetItemProperty)
            Me.Invoke(d, New Object() {sender, target, text})
        Else
            ' Sets a property of target to text through late binding, so any object with that
            ' settable property works as target.
            CallByName(target, StringTable.GetString93(), CallType.Let, text)
        End If
    End Sub

    Private Sub OnFolderBrowseClick(ByVal sender As Object, ByVal e As EventArgs) Handles AddFolderButton.Click, AddFolderMenuItem.Click, ChangeFolderButton.Click
        ConvertPanel.Visible = False

        BrowseFolder()
        ProgressLabel.Text = StringTable.GetString37()
        StatusTimeLabel.Text = StringTable.GetString76()

    End Sub
    ''' <summary>
    ''' On Error Resume Next means a failure while showing the dialog does not stop the checks that
    ''' follow.
    ''' </summary>
    Private Sub BrowseFolder()
        On Error Resume Next
        FolderChooser.Description = StringTable.GetString94()
        ' Resetting SelectedPath before the dialog means an unchanged result can be recognised by
        ' comparing against the same table value below.
        FolderChooser.SelectedPath = StringTable.GetString37()
        FolderChooser.ShowDialog()
        SelectedDirectoryLabel.Text = FolderChooser.SelectedPath

        If SelectedDirectoryLabel.Text = StringTable.GetString37() Then
            MsgBox(StringTable.GetString95(), MsgBoxStyle.OkOnly)
        Else
            ' When VisibleCheckBox is unchecked, the settings panel is shown and its
            ' LoadFilesButton later calls ScanFolder; otherwise the scan starts at once.
            If VisibleCheckBox.Checked = False Then
                ' Centres the panel approximately; for an 800 x 600 form this gives Top 90 and
                ' Left 200.
                SettingsPanel.Top = (Me.Height / 2) - 210
                SettingsPanel.Left = (Me.Width / 2) - 200
                SettingsPanel.BringToFront()
                SettingsPanel.Visible = True
            Else
                ScanFolder()

            End If

        End If
    End Sub
    ''' <summary>
    ''' Fills ItemList from SelectedDirectoryLabel's folder, either that folder alone or the folder
    ''' and all its subfolders. Each batch of matching files goes to ScanWorker through _foundFiles.
    ''' </summary>
    Private Sub ScanFolder()
        SettingsPanel.Visible = False
        ProgressLabel.Text = StringTable.GetString73()
        StatusTimeLabel.Text = StringTable.GetString74()
        ' Same progress display as SelectFiles; both exit paths below set these widths back to 0
        ' and call EndUpdate.
        FilterPanel.Width = 300
        StopPanel.Width = 150
        Application.DoEvents()
        CancelRequested = False
        ItemList.BeginUpdate()
        If System.IO.Directory.Exists(SelectedDirectoryLabel.Text) Then
            Dim nestedlevel As Integer
            Dim filePattern As String = StringTable.GetString96()

            ' When AllFilesCheckBox is unchecked, the two boxes below choose the pattern.
            ' LoadOnlyCheckBox wins when both are checked.
            If AllFilesCheckBox.Checked = False Then
                ' With all three checkboxes unchecked the pattern stays at this value.
                filePattern = StringTable.GetString37()
                If PresentationFilesCheckBox.Checked = True Then
                    filePattern = StringTable.GetString96()
                End If

                If LoadOnlyCheckBox.Checked = True Then
                    filePattern = StringTable.GetString97() & LoadOnlyComboBox.Text
                End If
            End If
            nestedlevel = 0
            ' Walks the whole tree breadth first. doneFolders grows as subfolders are found and
            ' curIndex moves along it until it catches up with numFolders.
            If AllDirectoriesRadioButton.Checked = True Then
                ' Example: a root with two subfolders. The first pass scans the root, curIndex
                ' becomes 1 and numFolders becomes 3, and the loop ends after the third folder is
                ' scanned.
                Dim doneFolders = New List(Of String)
                Dim curIndex = 0
                Dim numFolders = 0
                doneFolders.Add(SelectedDirectoryLabel.Text)
                numFolders = 1
                curIndex = 0

                Dim folder As String
                Do
                    ' The Do ... Loop While form runs at least once, so the selected folder is
                    ' always scanned.
                    folder = doneFolders(curIndex)

                    Try
                        ' The pattern has one table value replaced by another before it is passed
                        ' to CustomDirectory.GetFiles; nestedlevel stays 0 in both branches.
                        _foundFiles = CustomDirectory.GetFiles(folder, filePattern.Replace(StringTable.GetString97(), StringTable.GetString98()), nestedlevel)
                        If _foundFiles.Length > 0 Then
                            ' ScanWorker reads _foundFiles, so the UI thread waits here, pumping
                            ' messages, and changes _foundFiles only after the worker has
                            ' finished.
                            ScanWorker.RunWorkerAsync()
                            Do While ScanWorker.IsBusy
                                Application.DoEvents()
                            Loop
                            _foundFiles = Nothing
                        End If
                    Catch ex As Exception
                    Finally
                        ' Advancing in Finally means a folder whose files cannot be read is still
                        ' passed over instead of retried forever.
                        curIndex = curIndex + 1
                    End Try
                    If CancelRequested Then Exit Do
                    Try
                        ' _foundFiles is reused here for the subfolder names; an unreadable folder
                        ' throws, the exception is caught, and that branch of the tree is dropped.
                        _foundFiles = Directory.GetDirectories(folder)
                        If _foundFiles.Length > 0 Then
                            numFolders = numFolders + _foundFiles.Length
                            doneFolders.AddRange(_foundFiles)
                        End If
                        _foundFiles = Nothing
                    Catch ex As Exception
                    End Try
                    If CancelRequested Then Exit Do
                Loop While curIndex < numFolders
            Else
                Try
                    _foundFiles = CustomDirectory.GetFiles(SelectedDirectoryLabel.Text, filePattern.Replace(StringTable.GetString97(), StringTable.GetString98()), nestedlevel)

                    If _foundFiles.Length > 0 Then
                        ScanWorker.RunWorkerAsync()
                        Do While ScanWorker.IsBusy
                            Application.DoEvents()
                        Loop
                        _foundFiles = Nothing
                    End If
                Catch ex As Exception
                End Try
            End If
        Else

            MsgBox(StringTable.GetString99(), MsgBoxStyle.OkOnly)
            ' This early exit repeats the cleanup at the end of the method; without EndUpdate the
            ' list would stay suspended.
            ItemList.EndUpdate()
            FilterPanel.Width = 0
            StopPanel.Width = 0
            Exit Sub
        End If

        FilesLabel.Text = StringTable.GetString75() & ItemList.Items.Count
        FilterPanel.Width = 0
        StopPanel.Width = 0
        ItemList.EndUpdate()

        ProgressLabel.Text = StringTable.GetString37()
        StatusTimeLabel.Text = StringTable.GetString76()

    End Sub

    ''' <summary>
    ''' Runs AddFilesToList on the worker thread for the current contents of _foundFiles.
    ''' </summary>
    Private Sub OnScanWorkerDoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ScanWorker.DoWork
        AddFilesToList()
    End Sub

    Private Sub OnScanFolderClick(ByVal sender As Object, ByVal e As EventArgs) Handles LoadFilesButton.Click
        ScanFolder()
    End Sub
    ''' <summary>
    ''' Only sets the flag; the running loops see it on their next check, so the file in progress is
    ''' finished first.
    ''' </summary>
    Private Sub OnStopClick(ByVal sender As Object, ByVal e As EventArgs) Handles StopButton.Click
        CancelRequested = True
    End Sub
    Private Sub OnLoadOnlyCheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LoadOnlyCheckBox.CheckedChanged
        LoadOnlyComboBox.Enabled = LoadOnlyCheckBox.Checked
    End Sub
    Private Sub OnHideProgressPanel(ByVal sender As Object, ByVal e As EventArgs) Handles CancelLoadButton.Click
        SettingsPanel.Visible = False
    End Sub
#End Region
    ''' <summary>
    ''' Asks for confirmation before clearing, and disables OpenTargetButton because there is
    ''' nothing left to open.
    ''' </summary>
    Private Sub OnClearListClick(ByVal sender As Object, ByVal e As EventArgs) Handles ClearFileListButton.Click
        ConvertPanel.Visible = False

        If ItemList.Items.Count < 1 Then
            MsgBox(StringTable.GetString102(), MsgBoxStyle.OkOnly)
        Else
            If MsgBox(StringTable.GetString100(), MsgBoxStyle.YesNo, StringTable.GetString101()) = MsgBoxResult.Yes Then
                ItemList.Items.Clear()
                OpenTargetButton.Enabled = False
            End If
        End If

        FilesLabel.Text = StringTable.GetString75() & ItemList.Items.Count
    End Sub
    ''' <summary>
    ''' Needs a non-empty list, a selection and a Yes answer before removing anything; the file
    ''' count label is refreshed on every path that reaches the end.
    ''' </summary>
    Private Sub OnRemoveSelectedClick(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveSelectedButton.Click
        ConvertPanel.Visible = False

        Dim item As ListViewItem

        If ItemList.Items.Count = 0 Then
            MsgBox(StringTable.GetString103(), MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        If ItemList.SelectedItems.Count = 0 Then
            MsgBox(StringTable.GetString104(), MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        If MessageBox.Show(StringTable.GetString105(), StringTable.GetString106(), _
                           MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            For Each item In ItemList.SelectedItems
                ItemList.Items.Remove(item)
            Next
        End If
        ' The open-target button stays enabled only while items remain.
        If ItemList.Items.Count = 0 Then
            OpenTargetButton.Enabled = False
        End If
        FilesLabel.Text = StringTable.GetString75() & ItemList.Items.Count
    End Sub

    ''' <summary>
    ''' Removes the selected items without asking when the pressed key's name matches the table
    ''' value; the count label is refreshed for every key.
    ''' </summary>
    Private Sub OnListKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ItemList.KeyDown
        If e.KeyCode.ToString = StringTable.GetString107() Then
            Dim item As ListViewItem
            For Each item In ItemList.SelectedItems
                ItemList.Items.Remove(item)
            Next
        End If
        FilesLabel.Text = StringTable.GetString75() & ItemList.Items.Count
    End Sub

#Region " Custom Settings "
    ''' <summary>
    ''' Adds every installed font family name and selects the first one.
    ''' </summary>
    Public Sub FillFontFamilies(ByVal FamilyList As ToolStripComboBox)
        For Each oneFontFamily As FontFamily In System.Drawing.FontFamily.Families
            FamilyList.Items.Add(oneFontFamily.Name)
        Next
        FamilyList.SelectedIndex = 0
    End Sub
#End Region
#Region "Title Bar"

    ''' <summary>
    ''' Selects the first category and sets the desktop as the default output folder shown in
    ''' TargetFolderTextBox.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load


        CategoryCombo.SelectedIndex = 0

        TargetFolderTextBox.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)


    End Sub

    ''' <summary>
    ''' Stores the press point so OnFormMouseMove can keep that point under the cursor while
    ''' dragging.
    ''' </summary>
    Private Sub OnFormMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ClickLocation.X = e.X
            ClickLocation.Y = e.Y
        End If
    End Sub

    Private Sub OnFormMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' Dragging starts only from a press inside the top band, with Y from 1 to 49; a reset
        ' point of (0, 0) fails this test.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Me.ClickLocation.X > 0 And Me.ClickLocation.Y > 0 And Me.ClickLocation.Y < 50 Then
            ' Within that band, a press at X of 200 or less drags only when Y is 24 or less: (250,
            ' 30) drags, (150, 30) does not, and (150, 20) does.
            If (Me.ClickLocation.X > 200) Or (Me.ClickLocation.X <= 200 And ClickLocation.Y <= 24) Then
                ' Subtracting the stored offset from the screen cursor position moves the form so
                ' the grabbed point follows the mouse.
                Me.Left = MousePosition.X - Me.ClickLocation.X
                Me.Top = MousePosition.Y - Me.ClickLocation.Y
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resetting to (0, 0) ends the drag, because OnFormMouseMove needs both coordinates above 0.
    ''' </summary>
    Private Sub OnFormMouseUp(ByVal sender As Object, ByVal e As Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Me.ClickLocation.X = 0
            Me.ClickLocation.Y = 0
        End If
    End Sub



    Private Sub OnExitClick(ByVal sender As Object, ByVal e As EventArgs) Handles ExitMenuItem.Click
        Close()
    End Sub

    Private Sub OnMinimizeClick(ByVal sender As Object, ByVal e As EventArgs)
        WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Releases the COM objects and ignores any error from doing so.
    ''' </summary>
    Public Sub Minimize()
        On Error Resume Next
        ReleaseComObjects()
    End Sub
    Private Sub OnMinimizeMenuClick(ByVal sender As Object, ByVal e As EventArgs)
        Minimize()
    End Sub

#End Region
    ''' <summary>
    ''' Reads a value through a COM object created from table strings and shows it, then lists the
    ''' subkeys found under a three-level path in HKEY_LOCAL_MACHINE in message boxes.
    ''' </summary>
    Public Function CheckRegistryKeys() As Boolean
        Dim rootKey As RegistryKey = Nothing
        Dim oWSHShell As Object
        Dim keyPath As Object
        Dim shellValue As Object
        ' CreateObject runs before On Error Resume Next, so a failure here raises an error to the
        ' caller.
        oWSHShell = CreateObject(StringTable.GetString108(), StringTable.GetString37())
        keyPath = StringTable.GetString109()
        On Error Resume Next
        ' Late-bound read on the COM object; the key path and a suffix are joined to form its
        ' single argument.
        shellValue = CallByName(oWSHShell, StringTable.GetString110(), CallType.Get, keyPath & StringTable.GetString111())
        MessageBox.Show(StringTable.GetString112() + shellValue.ToString)

        ' Each key is opened only if its parent opened, and the keys are closed in reverse order
        ' of opening.
        rootKey = Registry.LocalMachine.OpenSubKey(StringTable.GetString113())
        If Not rootKey Is Nothing Then
            Dim key_valuename As RegistryKey = Nothing

            If key_valuename Is Nothing Then
                key_valuename = rootKey.OpenSubKey(StringTable.GetString114())
            End If

            If Not key_valuename Is Nothing Then
                Dim key_options As RegistryKey = key_valuename.OpenSubKey(StringTable.GetString115())
                If Not key_options Is Nothing Then
                    Dim subkeyNames() As String = key_options.GetSubKeyNames
                    MessageBox.Show(StringTable.GetString116())
                    For Each subkeyName As String In subkeyNames
                        MessageBox.Show(subkeyName)
                    Next
                    key_options.Close()
                Else
                    MessageBox.Show(StringTable.GetString117())
                End If
                key_valuename.Close()
            Else
                MessageBox.Show(StringTable.GetString117())
            End If
            rootKey.Close()
        End If


        ' Both branches set the result to True, so the value read above is shown but does not
        ' change what is returned.
        If shellValue = StringTable.GetString118() Then
            CheckRegistryKeys = True
        Else
            CheckRegistryKeys = True
        End If
    End Function

#Region " Convert PPT to ODP "
    Private Sub OnShowConvertPanelClick(ByVal sender As Object, ByVal e As EventArgs) Handles FolderOptionButton.Click, ConvertMenuItem.Click
        ConvertPanel.Visible = True
    End Sub
    Private Sub OnConvertClick(ByVal sender As Object, ByVal e As EventArgs) Handles ConvertButton.Click
        ConvertPanel.Visible = False
        ProcessItems()
    End Sub
    Private Sub OnHideConvertPanelClick(ByVal sender As Object, ByVal e As EventArgs) Handles CancelConvertButton.Click
        ConvertPanel.Visible = False
    End Sub
    Private Sub OnTargetFolderClick(ByVal sender As Object, ByVal e As EventArgs) Handles TargetFolderButton.Click
        FolderChooser.SelectedPath = TargetFolderTextBox.Text
        If FolderChooser.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TargetFolderTextBox.Text = FolderChooser.SelectedPath
        End If
    End Sub
    ''' <summary>
    ''' Opens the target folder in the desktop shell's folder window.
    ''' </summary>
    Private Sub OnOpenTargetFolderClick(ByVal sender As Object, ByVal e As EventArgs) Handles OpenTargetButton.Click
        Process.Start(StringTable.GetString343(), """" & TargetFolderTextBox.Text & """")
    End Sub

    ''' <summary>
    ''' Converts every listed item in order on ConvertWorker, one at a time, and records each item's
    ''' status and elapsed time in SubItems(2). Stop takes effect after the current file.
    ''' </summary>
    Public Sub ProcessItems()
        On Error Resume Next

        ItemList.HideSelection = False
        StatusLabel.Visible = False
        CancelRequested = False
        ' The output folder is created once, before the loop, when TargetFolderCheckBox is
        ' checked.
        If TargetFolderCheckBox.Checked = True Then
            DescriptionLabel.Text = StringTable.GetString119()
            If System.IO.Directory.Exists(TargetFolderTextBox.Text) = False Then
                System.IO.Directory.CreateDirectory(TargetFolderTextBox.Text)
            End If
        End If


        ' CurrentIndex is 1-based because it is only used in the progress text.
        CurrentIndex = 1
        ProcessedCount = 0
        Dim item As ListViewItem
        For Each item In ItemList.Items
            item.UseItemStyleForSubItems = True
            item.EnsureVisible()
            item.BackColor = Color.RoyalBlue
            item.ForeColor = Color.AliceBlue

            ' SubItems(1) holds the full source path written when the item was added.
            _sourceFileName = item.SubItems(1).Text
            ' Keeps the first three characters of the extension including the dot, lowercased:
            ' ".PPTX" becomes ".pp".
            _currentExtension = Mid(System.IO.Path.GetExtension(_sourceFileName), 1, 3).ToLower
            ' The worker writes its skip status through this item, so it is set before the worker
            ' starts.
            _currentItem = item
            item.SubItems(2).Text = StringTable.GetString120()
            StatusTimeLabel.Text = StringTable.GetString74() & item.Text & StringTable.GetString121() & (item.Index + 1) & StringTable.GetString122() & ItemList.Items.Count
            ProgressLabel.Text = StringTable.GetString74() & CurrentIndex & StringTable.GetString123() & ItemList.Items.Count
            StartTime = Now


            Application.DoEvents()
            ' The UI thread waits here, pumping messages, so the next item's shared fields are not
            ' set while the worker still reads them.
            ConvertWorker.RunWorkerAsync()
            Do While ConvertWorker.IsBusy
                Application.DoEvents()
            Loop
            CurrentIndex += 1

            ' _errorOccurred is reset for failed items, so the next item starts with a clear flag.
            If _errorOccurred = False Then
                EndTime = Now
                Elapsed = EndTime.Subtract(StartTime)
                ' Uses only the Minutes and Seconds parts: 75 seconds gives 1 and 15, and any
                ' hours part is dropped.
                _elapsedText = Elapsed.Minutes.ToString & StringTable.GetString124() & Elapsed.Seconds.ToString & StringTable.GetString125()
                item.SubItems(2).Text = StringTable.GetString126() & _elapsedText
                item.ForeColor = Color.RoyalBlue

            Else
                item.ForeColor = Color.DarkRed
                _errorOccurred = False
            End If

            ' For failed items, a status that already contains the skip text written by
            ' ProcessSelectedFile is kept, and any other status is replaced with the generic
            ' failure text.
            If item.SubItems(2).Text <> StringTable.GetString127() Or item.SubItems(2).Text = StringTable.GetString37() Then
                If item.ForeColor = Color.DarkRed Then
                    If item.SubItems(2).Text.Contains(StringTable.GetString128()) Then
                    Else
                        item.SubItems(2).Text = StringTable.GetString129()
                    End If
                End If
            End If
            item.BackColor = Color.Transparent

            ' Checked after the item's colours are restored, so a stopped run leaves no item
            ' highlighted.
            If CancelRequested = True Then
                Exit For
            End If
            Application.DoEvents()
        Next

        StatusLabel.Visible = False
        StatusTimeLabel.Text = StringTable.GetString76()

        If TargetFolderCheckBox.Checked = True Then
            OpenTargetButton.Enabled = True
        End If


        ' The COM application is created once and reused for all items, then released here after
        ' the whole batch.
        ReleaseComObjects()


        StatusLabel.Visible = False
        StatusTimeLabel.Text = StringTable.GetString76()

    End Sub

    ''' <summary>
    ''' Calls a method on the COM application, releases both COM references and forces a collection,
    ''' so nothing stays in memory after a batch or a Minimize call.
    ''' </summary>
    Public Sub ReleaseComObjects()
        Try
            If Not _comApp Is Nothing Then
                ' Late-bound call by name; it runs only when an application object exists.
                CallByName(_comApp, StringTable.GetString130(), CallType.Method)

                ' Then release the COM object from memory
                Marshal.ReleaseComObject(_comApp)

                ' Finally, set the variable to Nothing
                _comApp = Nothing


                ' _comBook is released only inside this branch, so it is released only while an
                ' application object exists.
                Marshal.ReleaseComObject(_comBook)
                _comBook = Nothing
                ' Tell the GC to run & wait for all outstanding
                ' finalizers to complete work...
                GC.Collect()
                GC.WaitForPendingFinalizers()
            End If

        Catch ex As Exception
            ' The most important thing at this point
            ' is to tell the gc to do its job.
            GC.Collect()
            GC.WaitForPendingFinalizers()
        End Try
    End Sub

    ''' <summary>
    ''' Has no parameters, which VB's relaxed delegate conversion allows for the DoWork handler.
    ''' </summary>
    Private Sub RunQueuedWork() Handles ConvertWorker.DoWork
        ProcessSelectedFile()
    End Sub

    ''' <summary>
    ''' The presentation application's file format number for an OpenDocument presentation.
    ''' </summary>
    Private Const SaveAsOpenDocumentPresentation As Integer = 35

    ''' <summary>
    ''' Converts _sourceFileName on ConvertWorker's thread. The output is named after the source
    ''' plus SuffixTextBox's suffix, in TargetFolderTextBox's folder when TargetFolderCheckBox is
    ''' checked, else (or when SameFolderCheckBox is checked) beside the source. An existing output
    ''' is overwritten only when OverwriteCheckBox is checked. Any failure sets _errorOccurred.
    ''' </summary>
    Private Sub ProcessSelectedFile()
        Try
            ' The output goes beside the source by default; the next line moves it only when the
            ' target option is on and the same-folder option is off.
            _outputFolder = Path.GetDirectoryName(_sourceFileName)
            If TargetFolderCheckBox.Checked And Not SameFolderCheckBox.Checked Then _outputFolder = TargetFolderTextBox.Text
            ' For source C:\a\deck.ppt with suffix "_x", the name is deck_x followed by the table
            ' extension, in the chosen folder.
            Dim target As String = Path.Combine(_outputFolder, Path.GetFileNameWithoutExtension(_sourceFileName) & SuffixTextBox.Text & StringTable.GetString342())
            ' The skip text written here is what ProcessItems keeps when it later turns the item
            ' red.
            If File.Exists(target) And Not OverwriteCheckBox.Checked Then
                SetItemProperty(ItemList, _currentItem.SubItems(2), StringTable.GetString128())
                _errorOccurred = True
                Exit Sub
            End If

            ' Created on the first item only; later items reuse the same instance until
            ' ReleaseComObjects clears it.
            If _comApp Is Nothing Then _comApp = CreateObject(StringTable.GetString341())
            SendFileToComApp()
            ' SaveAs and Close are late-bound on the opened presentation; any exception from them
            ' lands in the Catch below.
            _comBook.SaveAs(target, SaveAsOpenDocumentPresentation)
            _comBook.Close()
        Catch ex As Exception
            _errorOccurred = True
        End Try
    End Sub

    ''' <summary>
    ''' Called from ProcessSelectedFile on ConvertWorker's thread and needs _comApp to exist
    ''' already.
    ''' </summary>
    Private Sub SendFileToComApp()
        ' The single argument is the file name joined with _replaceText. It is passed under the
        ' parameter name in the last array, not by position. The opened presentation goes into
        ' _comBook.
        _comBook = _comApp.GetType().InvokeMember(StringTable.GetString131(), BindingFlags.InvokeMethod, Nothing, _comApp, New Object() {_sourceFileName & _replaceText}, Nothing, Nothing, New String() {StringTable.GetString132()})
    End Sub
#End Region
End Class
