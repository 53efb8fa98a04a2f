Public Class StartTests
    <Fact>
    Public Sub MainFormOpensWithItsListButtonsAndMenus()
        Using driver As New FormDriver()
            Dim form As MainForm = driver.Form
            Assert.True(form.Visible)
            Assert.Equal(3, form.ItemList.Columns.Count)
            Assert.Equal(0, form.ItemList.Items.Count)
            For Each button As Button In {form.StartButton, form.StopButton, form.ResetButton, form.BrowseButton, form.CloseButton}
                Assert.True(button.Visible And button.Enabled)
            Next
            Assert.False(form.HelpButton.Enabled)
            Assert.NotNull(form.StartButton.Image)
            Assert.Equal(3, form.MainMenuStrip.Items.Count)
            Assert.Equal(4, form.RootMenuItem.DropDownItems.Count)
            Assert.False(form.SecondPanel.Visible Or form.SettingsPanel.Visible)
        End Using
    End Sub
End Class
