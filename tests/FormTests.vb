Imports AssetManagementSystem.My

''' <summary>The windows that the main window's menus open.</summary>
Public Class FormTests
    Inherits MainWindowTest

    <Fact>
    Public Sub ProgramOptionsShowsAndWritesBackTheVerboseFlags()
        ' The assets flag is turned off before the options window opens, so its check box must
        ' show unchecked while the other two show checked.
        Window.VerboseAssets = False
        ' The click returns without any answer from Dialogs, so the options window opens modeless.
        ' The test then reads it through the project's default instance.
        Window.ProgramOptionsToolStripMenuItem.PerformClick()
        Dim options = MyProject.Forms.FormOptions
        Assert.True(options.CheckBoxVerboseCategory.Checked)
        Assert.True(options.CheckBoxVerboseMedia.Checked)
        Assert.False(options.CheckBoxVerboseAssets.Checked)
        options.CheckBoxVerboseMedia.Checked = False
        options.ButtonOK.PerformClick()
        Assert.True(options.IsDisposed)
        Assert.False(Window.VerboseMedia)
        Assert.True(Window.VerboseCategory)
        ' With the media flag now off, Reset Media clears the list and sets the status without
        ' opening a dialog.
        Assert.Empty(Dialogs.Answer(AddressOf Window.ResetMediaToolStripMenuItem.PerformClick))
        Assert.Equal("Media Cleared.", Window.LabelStatus.Text)
        ' The flag written back by the options window is also the one saved to the settings file.
        Assert.Contains("<verbose_media>False</verbose_media>", IO.File.ReadAllText(SaveSettings()))
    End Sub

    <Fact>
    Public Sub ReportListsTheCollectionNumberedFromOne()
        Window.ComboBoxAssetName.Text = "Annual Report"
        Window.TextBoxAssetDescription.Text = "Year end"
        Window.ComboBoxMedia.Text = "PDF"
        Window.ButtonAddAsset.PerformClick()
        Window.ComboBoxAssetName.Text = "Logo"
        Window.TextBoxAssetDescription.Text = "Vector art"
        Window.ComboBoxMedia.Text = "GIF"
        ' Only the second asset has a checked category and year, so the report shows each asset's
        ' own values.
        Window.CheckedListCategories.Items.Add("Print", True)
        Window.CheckedListYearsUsed.Items.Add("2008", True)
        Window.ButtonAddAsset.PerformClick()
        Window.ReportToolStripMenuItem.PerformClick()
        Dim report = MyProject.Forms.FormReport
        ' (?s) lets . match line breaks. ^ and $ fix the report to start at the first asset and
        ' end on the total line, with both assets in order between.
        Assert.Matches("(?s)^Asset 1.*Annual Report.*PDF.*Year end.*Asset 2.*Logo.*Print.*2008.*GIF.*Vector art.*Total Assets in Collection: 2$", report.TextBoxReport.Text)
        report.ButtonClose.PerformClick()
        Assert.True(report.IsDisposed)
    End Sub

    <Fact>
    Public Sub DocumentationShowsTheGuide()
        Window.DocumentationToolStripMenuItem.PerformClick()
        Dim documentation = MyProject.Forms.Form4
        Assert.Equal("Documentation", documentation.Text)
        ' The guide must name the save shortcut and show the root element of the XML export.
        Assert.Contains("Save Settings (Ctrl+S)", documentation.TextBoxDocumentation.Text)
        Assert.Contains("<asset_collection>", documentation.TextBoxDocumentation.Text)
        documentation.ButtonClose.PerformClick()
        Assert.True(documentation.IsDisposed)
    End Sub

End Class
