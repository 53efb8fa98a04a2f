Imports System.Drawing
Imports System.Reflection
Imports App.Strings
Imports Microsoft.Win32

''' <summary>
''' Each test makes its own FormDriver in a Using block, so the form, the driver's timer and every
''' folder made through MakeFolder are disposed or deleted even when an assertion fails.
''' </summary>
Public Class ConvertTests
    ''' <summary>Lists a.ppt, b.pptx and a broken .ppt through the file dialog; returns their folder.</summary>
    Private Shared Function ListThreeFiles(ByVal driver As FormDriver) As String
        ' MakeFolder gives both files the same eight bytes, which begin with the first signature
        ' PresentationApplication.Open accepts. broken.ppt holds plain text that matches neither
        ' signature, so opening it there throws IOException.
        Dim folder As String = driver.MakeFolder("a.ppt", "b.pptx")
        File.WriteAllText(Path.Combine(folder, "broken.ppt"), "not a presentation")
        ' The click opens a modal file dialog that the driver's timer fills with the three quoted
        ' names and confirms, so the rows are a.ppt, b.pptx and broken.ppt at indexes 0, 1 and 2.
        driver.OpenFromFolder(folder, "a.ppt", "b.pptx", "broken.ppt")
        driver.Form.AddFilesButton.PerformClick()
        Return folder
    End Function

    ''' <summary>
    ''' Sub-item 1 holds the full path and the list has three columns, so sub-item 2 is the status
    ''' column.
    ''' </summary>
    Private Shared Function Status(ByVal form As MainForm, ByVal index As Integer) As String
        Return form.ItemList.Items(index).SubItems(2).Text
    End Function

    <Fact>
    Public Sub ConvertWritesAnOdpOfEachFileIntoTheTargetFolder()
        Using driver As New FormDriver()
            Dim form As MainForm = driver.Form
            Dim folder As String = ListThreeFiles(driver)
            ' The "odp" folder is not created here. Directory.GetFiles would throw
            ' DirectoryNotFoundException unless the conversion creates it.
            Dim target As String = Path.Combine(driver.MakeFolder(), "odp")
            form.TargetFolderTextBox.Text = target
            ' The panel is opened, cancelled without converting, then reopened from the menu
            ' before ConvertButton runs the conversion.
            form.FolderOptionButton.PerformClick()
            Assert.True(form.ConvertPanel.Visible)
            form.CancelConvertButton.PerformClick()
            Assert.False(form.ConvertPanel.Visible)
            form.ConvertMenuItem.PerformClick()
            form.ConvertButton.PerformClick()

            Assert.False(form.ConvertPanel.Visible)
            ' Broken.ppt yields no file, and each output keeps its base name with .odp. The names
            ' are sorted because GetFiles gives no order.
            Assert.Equal({"a.odp", "b.odp"}, Directory.GetFiles(target).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(n) n))
            ' The copies are byte-identical because Presentation.SaveAs writes the opened bytes
            ' unchanged, whatever FileFormat it is given.
            Assert.Equal(File.ReadAllBytes(Path.Combine(folder, "b.pptx")), File.ReadAllBytes(Path.Combine(target, "b.odp")))
            ' Rows that succeed need only start with GetString126, so more text may follow. The
            ' failed row must equal GetString129 exactly and turn DarkRed.
            Assert.StartsWith(StringTable.GetString126(), Status(form, 0))
            Assert.StartsWith(StringTable.GetString126(), Status(form, 1))
            Assert.Equal(StringTable.GetString129(), Status(form, 2))
            Assert.Equal(Color.DarkRed, form.ItemList.Items(2).ForeColor)
            ' This button starts disabled, as StartTests checks, and is expected to be enabled
            ' once a conversion has run.
            Assert.True(form.OpenTargetButton.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ConvertOptionsChooseTheOutputFolderNameAndOverwrite()
        Using driver As New FormDriver()
            Dim form As MainForm = driver.Form
            Dim folder As String = ListThreeFiles(driver)
            ' The checked SameFolderCheckBox should override the target folder. Outputs go beside
            ' their sources as base name plus suffix plus .odp, so b.pptx becomes b-copy.odp.
            form.TargetFolderTextBox.Text = driver.MakeFolder()
            form.SameFolderCheckBox.Checked = True
            form.SuffixTextBox.Text = "-copy"
            form.OverwriteCheckBox.Checked = False
            ' An existing output with known text shows whether a run with overwrite off leaves it
            ' alone.
            File.WriteAllText(Path.Combine(folder, "b-copy.odp"), "kept")
            form.FolderOptionButton.PerformClick()
            form.ConvertButton.PerformClick()

            Assert.True(File.Exists(Path.Combine(folder, "a-copy.odp")))
            ' With overwrite off, the old file survives, and its row reports GetString128 in
            ' DarkRed while row 0 still succeeds.
            Assert.Equal("kept", File.ReadAllText(Path.Combine(folder, "b-copy.odp")))
            Assert.Contains(StringTable.GetString128(), Status(form, 1))
            Assert.Equal(Color.DarkRed, form.ItemList.Items(1).ForeColor)
            Assert.StartsWith(StringTable.GetString126(), Status(form, 0))

            ' The list still holds all three files, so this second run converts them again and
            ' must now replace b-copy.odp with b.pptx's bytes.
            form.OverwriteCheckBox.Checked = True
            form.FolderOptionButton.PerformClick()
            form.ConvertButton.PerformClick()
            Assert.Equal(File.ReadAllBytes(Path.Combine(folder, "b.pptx")), File.ReadAllBytes(Path.Combine(folder, "b-copy.odp")))
        End Using
    End Sub

    <Fact>
    Public Sub TargetFolderIsPickedWithTheFolderDialog()
        Using driver As New FormDriver()
            Dim form As MainForm = driver.Form
            Dim picked As String = driver.MakeFolder()
            form.FolderOptionButton.PerformClick()
            ' FolderToPick must be set before the click, because the modal dialog is answered from
            ' the timer during PerformClick.
            driver.FolderToPick = picked
            form.TargetFolderButton.PerformClick()
            Assert.Equal(picked, form.TargetFolderTextBox.Text)
            ' Nothing makes the driver press Cancel, and a cancelled pick must leave the earlier
            ' folder in the text box.
            driver.FolderToPick = Nothing
            form.TargetFolderButton.PerformClick()
            Assert.Equal(picked, form.TargetFolderTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OpenTargetFolderShowsItThroughTheShell()
        Using driver As New FormDriver()
            Dim form As MainForm = driver.Form
            Dim log As String = Path.Combine(driver.MakeFolder(), "opened.log")
            ' The environment variable is process-wide and is set before the click, so whatever
            ' opens the folder can write its path to this log.
            Environment.SetEnvironmentVariable("OPENED_FOLDERS_LOG", log)
            ListThreeFiles(driver)
            form.TargetFolderTextBox.Text = driver.MakeFolder()
            form.FolderOptionButton.PerformClick()
            form.ConvertButton.PerformClick()
            form.OpenTargetButton.PerformClick()
            ' The log may appear after PerformClick returns, so the test polls for up to 50 × 100
            ' ms = 5 s. If the log never appears, ReadAllText throws FileNotFoundException.
            For wait As Integer = 1 To 50
                If File.Exists(log) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Equal(form.TargetFolderTextBox.Text, File.ReadAllText(log).Trim())
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Using driver As New FormDriver()
            driver.Form.ExitMenuItem.PerformClick()
            ' Closing a modeless form that has been shown disposes it, so IsDisposed shows the
            ' menu item closed the window.
            Assert.True(driver.Form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub CheckRegistryKeysReadsAValueAndListsSubkeys()
        ' Registry.SetValue takes a full key path starting with a hive name. The Finally block
        ' drops everything up to the first backslash and opens the rest under CurrentUser.
        Dim valueKey As String = StringTable.GetString109().TrimEnd("\"c)
        Registry.SetValue(valueKey, StringTable.GetString111(), "read through the shell")
        Dim options As RegistryKey = Registry.LocalMachine.CreateSubKey(StringTable.GetString113() & "\" & StringTable.GetString114() & "\" & StringTable.GetString115())
        options.CreateSubKey("first").Close()
        options.CreateSubKey("second").Close()
        options.Close()
        Try
            Using driver As New FormDriver()
                ' Four messages are expected, in order: GetString112 followed by the value read
                ' back, then GetString116, then each subkey name.
                Assert.True(driver.Form.CheckRegistryKeys())
                Assert.Equal({StringTable.GetString112() & "read through the shell", StringTable.GetString116(), "first", "second"}, driver.Messages)
            End Using
        Finally
            ' Cleanup runs even when an assertion fails, so a later run starts without these keys
            ' and this value.
            Registry.LocalMachine.DeleteSubKeyTree(StringTable.GetString113())
            Registry.CurrentUser.OpenSubKey(valueKey.Substring(valueKey.IndexOf("\"c) + 1), True).DeleteValue(StringTable.GetString111())
        End Try
    End Sub

    ''' <summary>Takes the place of the presentation application; counts the calls of its quit method.</summary>
    Public Class QuitCounter
        Public Quits As Integer
        Public Sub Quit()
            Quits += 1
        End Sub
    End Class

    <Fact>
    Public Sub MinimizeQuitsThePresentationApplication()
        Using driver As New FormDriver()
            Dim application As New QuitCounter()
            ' The private field is replaced through reflection so that the Quit which Minimize
            ' calls lands on the counter. Exactly one call is expected.
            GetType(MainForm).GetField("_comApp", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(driver.Form, application)
            driver.Form.Minimize()
            Assert.Equal(1, application.Quits)
        End Using
    End Sub

    <Fact>
    Public Sub FillFontFamiliesListsTheInstalledFonts()
        Using driver As New FormDriver()
            Dim fonts As New ToolStripComboBox()
            driver.Form.FillFontFamilies(fonts)
            ' The items must match FontFamily.Families' names in the same order, with the first
            ' one selected.
            Assert.Equal(FontFamily.Families.Select(Function(f) f.Name), fonts.Items.Cast(Of String)())
            Assert.Equal(0, fonts.SelectedIndex)
        End Using
    End Sub
End Class
