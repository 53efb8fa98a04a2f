''' <summary>
''' Checks the main window right after the driver shows it. The list is empty with three columns,
''' the five list and option buttons are visible and enabled, OpenTargetButton stays disabled, the
''' menus have their item counts and both panels are hidden.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainFormOpensWithItsListButtonsAndMenus()
        Using driver As New FormDriver()
            Dim form As MainForm = driver.Form
            Assert.True(form.Visible)
            Assert.Equal(3, form.ItemList.Columns.Count)
            Assert.Equal(0, form.ItemList.Items.Count)
            For Each button As Button In {form.AddFilesButton, form.AddFolderButton, form.RemoveSelectedButton, form.ClearFileListButton, form.FolderOptionButton}
                Assert.True(button.Visible And button.Enabled)
            Next
            Assert.False(form.OpenTargetButton.Enabled)
            Assert.NotNull(form.AddFilesButton.Image)
            Assert.Equal(3, form.MainMenuStrip.Items.Count)
            Assert.Equal(4, form.FileMenuItem.DropDownItems.Count)
            Assert.False(form.ConvertPanel.Visible Or form.SettingsPanel.Visible)
        End Using
    End Sub
End Class
