Imports App.Strings

''' <summary>
''' The tests drive the form only through clicks, key presses and the driver's dialog answers, then
''' check the listed names, FilesLabel and the message texts.
''' </summary>
Public Class FileListTests
    ''' <summary>
    ''' The libc calls take raw, zero-terminated byte paths, so they can make and remove a directory
    ''' whose name no .NET string can hold.
    ''' </summary>
    Private Declare Function mkdir Lib "libc" (ByVal path As Byte(), ByVal mode As Integer) As Integer
    Private Declare Function rmdir Lib "libc" (ByVal path As Byte()) As Integer

    <Fact>
    Public Sub AddFilesListsEachAcceptedFileOnce()
        Using driver As New FormDriver()
            ' Only a.ppt and b.PPTX may be listed: the extension check ignores case, c.txt has the
            ' wrong type, and the "~$" prefix excludes ~$d.ppt.
            Dim folder As String = driver.MakeFolder("a.ppt", "b.PPTX", "c.txt", "~$d.ppt")
            driver.OpenFromFolder(folder, "a.ppt", "b.PPTX", "c.txt", "~$d.ppt")
            driver.Form.AddFilesButton.PerformClick()
            Assert.Equal({"a.ppt", "b.PPTX"}, driver.Listed())
            Assert.Equal(Path.Combine(folder, "a.ppt"), driver.Form.ItemList.Items(0).SubItems(1).Text)
            ' The label is GetString75 followed by the count, here 2.
            Assert.Equal(StringTable.GetString75() & 2, driver.Form.FilesLabel.Text)

            ' Adding a.ppt again through the menu changes nothing and shows no message, so
            ' duplicates are skipped silently.
            driver.FilesToOpen = {"a.ppt"}
            driver.Form.AddFilesMenuItem.PerformClick()
            Assert.Equal(2, driver.Form.ItemList.Items.Count)
            Assert.Empty(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutTheLicenceTheListStopsAtFiveItems()
        Using driver As New FormDriver()
            Dim folder As String = driver.MakeFolder("1.ppt", "2.ppt", "3.ppt", "4.ppt", "5.ppt", "6.ppt", "7.ppt")
            ' Six of the seven files are offered, and only five are accepted. The overflow is
            ' reported once with GetString78.
            driver.OpenFromFolder(folder, "1.ppt", "2.ppt", "3.ppt", "4.ppt", "5.ppt", "6.ppt")
            driver.Form.AddFilesButton.PerformClick()
            Assert.Equal({"1.ppt", "2.ppt", "3.ppt", "4.ppt", "5.ppt"}, driver.Listed())
            Assert.Equal({StringTable.GetString78()}, driver.Messages)

            ' When the list is already full, a further add lists nothing and reports GetString77
            ' instead.
            driver.FilesToOpen = {"7.ppt"}
            driver.Form.AddFilesButton.PerformClick()
            Assert.Equal(5, driver.Form.ItemList.Items.Count)
            Assert.Equal(StringTable.GetString77(), driver.Messages.Last())
        End Using
    End Sub

    <Fact>
    Public Sub AddFolderListsTheFolderAndAllItsSubfolders()
        Using driver As New FormDriver()
            driver.FolderToPick = driver.MakeFolder("a.ppt", "sub/b.pptx", "sub/c.txt", "sub/deeper/d.ppt")
            ' A subfolder whose files cannot be listed: its name is not valid UTF-8.
            Dim unreadable As Byte() = Text.Encoding.UTF8.GetBytes(driver.FolderToPick & "/sub/").Concat({CByte(&HFF), CByte(0)}).ToArray()
            ' The trailing zero byte ends the C string, and &O755 gives the owner full rights and
            ' everyone else read and execute.
            mkdir(unreadable, &O755)
            driver.Form.AddFolderButton.PerformClick()
            ' The directory is removed right after the click, because the folder dialog and the
            ' scan both finish inside PerformClick.
            rmdir(unreadable)
            ' The scan goes down two levels, drops c.txt and passes over the unreadable folder.
            ' The listing runs root first, then sub, then sub/deeper.
            Assert.Equal({"a.ppt", "b.pptx", "d.ppt"}, driver.Listed())
            Assert.Equal(StringTable.GetString75() & 3, driver.Form.FilesLabel.Text)
            Assert.Equal(0, driver.Form.FilterPanel.Width)
        End Using
    End Sub

    <Fact>
    Public Sub AddFolderReportsACancelledDialogAndAMissingFolder()
        Using driver As New FormDriver()
            ' A cancelled dialog and a missing folder are reached through the menu item and the
            ' button. They must report GetString95 and then GetString99, and list nothing.
            driver.FolderToPick = Nothing
            driver.Form.AddFolderMenuItem.PerformClick()
            driver.FolderToPick = Path.Combine(driver.MakeFolder(), "missing")
            driver.Form.AddFolderButton.PerformClick()
            Assert.Equal({StringTable.GetString95(), StringTable.GetString99()}, driver.Messages)
            Assert.Empty(driver.Listed())
        End Using
    End Sub

    <Fact>
    Public Sub StopEndsTheScan()
        Using driver As New FormDriver()
            ' Each folder holds one file to list and many lock files that the scan passes over.
            driver.FolderToPick = driver.MakeFolder(Enumerable.Range(1, 6).SelectMany(Function(i) Enumerable.Range(0, 1000).Select(Function(k) "sub" & i & "/~$" & k & ".ppt").Concat({"sub" & i & "/" & i & ".ppt"})).ToArray())
            ' EachTick runs from the driver's timer, so it fires only while the scan lets the
            ' window process messages. It presses Stop as soon as one item is listed.
            driver.EachTick = Sub()
                                  If driver.Form.ItemList.Items.Count > 0 Then driver.Form.StopButton.PerformClick()
                              End Sub
            driver.Form.AddFolderButton.PerformClick()
            ' The stop must land before all six folders are done, leave CancelRequested set and
            ' show no message.
            Assert.True(driver.Form.CancelRequested)
            Assert.InRange(driver.Form.ItemList.Items.Count, 1, 4)
            Assert.Empty(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ScanOptionsChooseTheFoldersAndTheType()
        Using driver As New FormDriver()
            Dim form As MainForm = driver.Form
            Dim folder As String = driver.MakeFolder("a.ppt", "b.pptx", "sub/c.pptx")
            driver.FolderToPick = driver.MakeFolder("elsewhere.ppt")
            ' Unchecking VisibleCheckBox makes AddFolder open SettingsPanel instead of scanning.
            ' ChangeFolderButton then replaces the first pick with folder.
            form.VisibleCheckBox.Checked = False
            form.AddFolderButton.PerformClick()
            Assert.True(form.SettingsPanel.Visible)
            driver.FolderToPick = folder
            form.ChangeFolderButton.PerformClick()
            Assert.Equal(folder, form.SelectedDirectoryLabel.Text)

            ' NativeDirectoryRadioButton keeps sub/c.pptx out, and changing the boxes named by
            ' entries 301 and 311 enables LoadOnlyComboBox. With index 1 chosen, only b.pptx is
            ' listed.
            form.NativeDirectoryRadioButton.Checked = True
            SettingsBox(form, 301).Checked = False
            SettingsBox(form, 311).Checked = True
            Assert.True(form.LoadOnlyComboBox.Enabled)
            form.LoadOnlyComboBox.SelectedIndex = 1
            form.LoadFilesButton.PerformClick()
            Assert.False(form.SettingsPanel.Visible)
            Assert.Equal({"b.pptx"}, driver.Listed())

            ' The second load covers all directories and adds a.ppt and c.pptx after b.pptx
            ' without listing it twice.
            form.AddFolderButton.PerformClick()
            SettingsBox(form, 301).Checked = True
            form.AllDirectoriesRadioButton.Checked = True
            form.LoadFilesButton.PerformClick()
            Assert.Equal({"b.pptx", "a.ppt", "c.pptx"}, driver.Listed())

            form.AddFolderButton.PerformClick()
            ' Cancelling the panel hides it and lists nothing new.
            form.CancelLoadButton.PerformClick()
            Assert.False(form.SettingsPanel.Visible)
            Assert.Equal(3, form.ItemList.Items.Count)
        End Using
    End Sub

    ''' <summary>SettingsPanel's private check boxes, found by the name StringTable gives them.</summary>
    Private Shared Function SettingsBox(ByVal form As MainForm, ByVal nameEntry As Integer) As CheckBox
        ' GetString entries are shared properties, so GetValue takes Nothing. Single throws unless
        ' exactly one CheckBox anywhere in the form has that name.
        Dim name As String = CStr(GetType(StringTable).GetProperty("GetString" & nameEntry).GetValue(Nothing))
        Return form.Controls.Find(name, True).OfType(Of CheckBox)().Single()
    End Function

    <Fact>
    Public Sub RemoveSelectedAsksThenRemovesTheSelectedItems()
        Using driver As New FormDriver()
            Dim form As MainForm = driver.Form
            ' An empty list reports GetString103, and a list with nothing selected reports
            ' GetString104; neither removes anything.
            form.RemoveSelectedButton.PerformClick()
            driver.OpenFromFolder(driver.MakeFolder("a.ppt", "b.ppt", "c.ppt"), "a.ppt", "b.ppt", "c.ppt")
            form.AddFilesButton.PerformClick()
            form.RemoveSelectedButton.PerformClick()
            Assert.Equal({StringTable.GetString103(), StringTable.GetString104()}, driver.Messages)

            form.ItemList.Items(0).Selected = True
            ' Answer No keeps all three items. Answer Yes removes the selected a.ppt and ends with
            ' GetString105.
            driver.Answer = DialogResult.No
            form.RemoveSelectedButton.PerformClick()
            Assert.Equal(3, form.ItemList.Items.Count)
            driver.Answer = DialogResult.Yes
            form.RemoveSelectedButton.PerformClick()
            Assert.Equal({"b.ppt", "c.ppt"}, driver.Listed())
            Assert.Equal(StringTable.GetString105(), driver.Messages.Last())

            ' After that removal, index 1 is c.ppt. The Delete key removes it as the button would,
            ' and Answer is still Yes, so any question is agreed to.
            form.ItemList.Items(1).Selected = True
            driver.PressKey(form.ItemList, Keys.Delete)
            Assert.Equal({"b.ppt"}, driver.Listed())
            Assert.Equal(StringTable.GetString75() & 1, form.FilesLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearListAsksThenEmptiesTheList()
        Using driver As New FormDriver()
            Dim form As MainForm = driver.Form
            ' An empty list reports GetString102. With items and Answer Yes, the list empties,
            ' GetString100 is the last message and the count reads 0.
            form.ClearFileListButton.PerformClick()
            Assert.Equal({StringTable.GetString102()}, driver.Messages)
            driver.OpenFromFolder(driver.MakeFolder("a.ppt", "b.ppt"), "a.ppt", "b.ppt")
            form.AddFilesButton.PerformClick()
            form.ClearFileListButton.PerformClick()
            Assert.Equal(StringTable.GetString100(), driver.Messages.Last())
            Assert.Empty(driver.Listed())
            Assert.Equal(StringTable.GetString75() & 0, form.FilesLabel.Text)
        End Using
    End Sub
End Class
