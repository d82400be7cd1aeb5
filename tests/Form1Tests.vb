Imports System.Xml.Linq

''' <summary>The main window's jobs, run through its own menu items and buttons.</summary>
Public Class Form1Tests
    Inherits MainWindowTest

    ''' <summary>
    ''' Each call answers up to four dialogs in order: the file name, then the caller's answer to
    ''' the load confirmation, then OK for up to two message boxes after it. The returned captions
    ''' show how far the load went, and Dialogs cancels any dialog beyond these four.
    ''' </summary>
    Private Function LoadSettings(ByVal file As String, ByVal answer As DialogResult) As List(Of String)
        Return Dialogs.Answer(AddressOf Window.LoadSettingsToolStripMenuItem.PerformClick, file, answer, DialogResult.OK, DialogResult.OK)
    End Function

    ''' <summary>
    ''' Turns a WinForms item collection into a string array so that Assert.Equal can compare it
    ''' element by element with a plain string array.
    ''' </summary>
    Private Function Items(ByVal list As IEnumerable) As String()
        Return list.Cast(Of Object).Select(Function(item) CStr(item)).ToArray()
    End Function

    <Fact>
    Public Sub AddItemsAddTheTypedNameAndConfirmOnlyWhenVerbose()
        ' Each tuple holds the menu item, the caption of its input dialog, the list the typed name
        ' goes into, the status text, and a setter for that item's verbose flag.
        Dim adds = {
            (Window.AddAssetToolStripMenuItem, "Asset Name", CType(Window.ComboBoxAssetName.Items, IList), "Asset Added.", Sub(v As Boolean) Window.VerboseAssets = v),
            (Window.AddCategoryToolStripMenuItem, "Category Name", Window.CheckedListCategories.Items, "Category Added.", Sub(v As Boolean) Window.VerboseCategory = v),
            (Window.AddMediaToolStripMenuItem, "Media Name", Window.ComboBoxMedia.Items, "Media Added.", Sub(v As Boolean) Window.VerboseMedia = v)}
        For Each add In adds
            ' With the verbose flag still on, one click opens two dialogs: the input box, answered
            ' "Brochure", and then a confirmation, answered OK.
            Assert.Equal(2, Dialogs.Answer(AddressOf add.Item1.PerformClick, "Brochure", DialogResult.OK).Count)
            Assert.Equal(add.Item4, Window.LabelStatus.Text)
            ' With the flag off, the second add opens only the input box, so the one caption seen
            ' must be that box's own.
            add.Item5(False)
            Assert.Equal({add.Item2}, Dialogs.Answer(AddressOf add.Item1.PerformClick, "Poster"))
            ' Both names are kept in the order they were added, with the confirmed and the
            ' unconfirmed add treated alike.
            Assert.Equal({"Brochure", "Poster"}, Items(add.Item3))
        Next
        ' A key pressed in the description box goes up through ProcessCmdKey to the form, whose menu
        ' shortcuts come before the box's own copy.
        Dim press = Function(keys As Keys) Dialogs.Answer(Sub() GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Window.TextBoxAssetDescription, {Message.Create(Window.TextBoxAssetDescription.Handle, &H100, New IntPtr(keys And Keys.KeyCode), IntPtr.Zero), keys}))
        ' Ctrl+C alone opens no dialog, so no menu shortcut takes it. Ctrl+Shift+C reaches the Add
        ' Category shortcut, and its input box is cancelled because no answer was queued.
        Assert.Empty(press(Keys.Control Or Keys.C))
        Assert.Equal({"Category Name"}, press(Keys.Control Or Keys.Shift Or Keys.C))
    End Sub

    <Fact>
    Public Sub ResetItemsEmptyTheirList()
        ' All lists are filled first so that each reset has something to empty.
        Dialogs.Answer(AddressOf Window.LoadAllDefaultsToolStripMenuItem.PerformClick, DialogResult.Yes)
        Dim resets = {
            (Window.ResetAssetsToolStripMenuItem, CType(Window.ComboBoxAssetName.Items, IList), "Assets Cleared."),
            (Window.ResetCategoriesToolStripMenuItem, Window.CheckedListCategories.Items, "Categories Cleared."),
            (Window.ResetMediaToolStripMenuItem, Window.ComboBoxMedia.Items, "Media Cleared."),
            (Window.ResetYearsToolStripMenuItem, Window.CheckedListYearsUsed.Items, "Years Cleared.")}
        For Each resetItem In resets
            Assert.NotEmpty(resetItem.Item2)
            ' Here each reset opens exactly one dialog, answered OK. FormTests shows the media
            ' reset opening none once its verbose flag is off.
            Assert.Single(Dialogs.Answer(AddressOf resetItem.Item1.PerformClick, DialogResult.OK))
            Assert.Empty(resetItem.Item2)
            Assert.Equal(resetItem.Item3, Window.LabelStatus.Text)
        Next
    End Sub

    <Fact>
    Public Sub LoadDefaultsFillTheListsOnYesAndLeaveThemOnNo()
        ' Each tuple holds the menu item, its list, the number of entries a load gives, and the
        ' entry expected first.
        Dim loads = {
            (Window.LoadDefaultAssetsToolStripMenuItem, CType(Window.ComboBoxAssetName.Items, IList), 5, "Asset 1"),
            (Window.LoadDefaultCategoriesToolStripMenuItem, Window.CheckedListCategories.Items, 10, "New Media"),
            (Window.LoadDefaultMediaToolStripMenuItem, Window.ComboBoxMedia.Items, 5, "Adobe Document (PDF)"),
            (Window.LoadDefaultYearsToolStripMenuItem, Window.CheckedListYearsUsed.Items, 10, "2010")}
        For Each load In loads
            ' The extra entry shows that No leaves the list as it was and that Yes replaces it:
            ' after Yes the count equals the default count exactly, with no room left for "Mine".
            load.Item2.Add("Mine")
            Dialogs.Answer(AddressOf load.Item1.PerformClick, DialogResult.No)
            Assert.Equal({"Mine"}, Items(load.Item2))
            Dialogs.Answer(AddressOf load.Item1.PerformClick, DialogResult.Yes)
            Assert.Equal(load.Item3, load.Item2.Count)
            Assert.Equal(load.Item4, load.Item2(0))
        Next
        ' Index 9 is the last of the ten default years, so their order is checked as well as their
        ' count.
        Assert.Equal("2001", Window.CheckedListYearsUsed.Items(9))
        For Each load In loads
            load.Item2.Clear()
        Next
        ' With every list cleared, No on Load All Defaults must leave all four empty, and Yes must
        ' fill all four.
        Dialogs.Answer(AddressOf Window.LoadAllDefaultsToolStripMenuItem.PerformClick, DialogResult.No)
        Assert.All(loads, Sub(load) Assert.Empty(load.Item2))
        Dialogs.Answer(AddressOf Window.LoadAllDefaultsToolStripMenuItem.PerformClick, DialogResult.Yes)
        Assert.All(loads, Sub(load) Assert.Equal(load.Item3, load.Item2.Count))
        ' Loading the defaults also puts the first default asset in the name box's text.
        Assert.Equal("Asset 1", Window.ComboBoxAssetName.Text)
    End Sub

    <Fact>
    Public Sub SaveSettingsWritesTheFlagsAndEveryEntry()
        Dialogs.Answer(AddressOf Window.LoadAllDefaultsToolStripMenuItem.PerformClick, DialogResult.Yes)
        ' Only the category flag is turned off, so the file must show the flags as they stand
        ' rather than fixed values.
        Window.VerboseCategory = False
        Dim settings = XElement.Load(SaveSettings())
        ' The descendant axis finds each element at any depth, so these checks do not depend on
        ' how the settings file nests them.
        Assert.Equal("False", settings...<verbose_category>.Value)
        Assert.Equal("True", settings...<verbose_media>.Value)
        Assert.Equal("True", settings...<verbose_asset>.Value)
        Assert.Equal(Window.defaultCategories, settings...<category>.Select(Function(x) x.Value))
        Assert.Equal(Window.defaultYears, settings...<year>.Select(Function(x) x.Value))
        Assert.Equal(Window.defaultAssets, settings...<asset>.Select(Function(x) x.Value))
        Assert.Equal(Window.defaultMedia, settings...<media>.Select(Function(x) x.Value))
    End Sub

    <Fact>
    Public Sub LoadSettingsRestoresASavedFileAndRejectsOthers()
        Dialogs.Answer(AddressOf Window.LoadAllDefaultsToolStripMenuItem.PerformClick, DialogResult.Yes)
        Window.VerboseMedia = False
        Dim lists = {CType(Window.ComboBoxAssetName.Items, IList), Window.CheckedListCategories.Items, Window.CheckedListYearsUsed.Items, Window.ComboBoxMedia.Items}
        For Each list In lists
            ' The ampersand and angle bracket must be escaped on save and restored on load for the
            ' round trip below to match.
            list.Add("R&D <1>")
        Next
        Dim file = SaveSettings()
        Window.VerboseMedia = True
        Window.ComboBoxAssetName.Items.Clear()
        Window.CheckedListYearsUsed.Items.Clear()

        ' Answering No ends the load after the file dialog and the confirmation, and the flag and
        ' the emptied list stay as they are.
        Dim seen = LoadSettings(file, DialogResult.No)
        Assert.Equal(2, seen.Count)
        Assert.True(Window.VerboseMedia)
        Assert.Empty(Window.ComboBoxAssetName.Items)

        ' With Yes a third dialog follows, and it is not "Invalid File".
        seen = LoadSettings(file, DialogResult.Yes)
        Assert.Equal(3, seen.Count)
        Assert.DoesNotContain("Invalid File", seen)
        Assert.False(Window.VerboseMedia)
        Assert.Equal(Window.defaultAssets.Append("R&D <1>"), Items(Window.ComboBoxAssetName.Items))
        ' Categories and media were never cleared, yet they still hold exactly the defaults plus
        ' one entry, so a load replaces each list rather than appending to it.
        Assert.Equal(Window.defaultCategories.Append("R&D <1>"), Items(Window.CheckedListCategories.Items))
        Assert.Equal(Window.defaultYears.Append("R&D <1>"), Items(Window.CheckedListYearsUsed.Items))
        Assert.Equal(Window.defaultMedia.Append("R&D <1>"), Items(Window.ComboBoxMedia.Items))
        Assert.Equal("Asset 1", Window.ComboBoxAssetName.Text)

        Dim notSettings = IO.Path.Combine(Folder, "notes.xml")
        IO.File.WriteAllText(notSettings, "plain text")
        ' A file that is not XML ends with the "Invalid File" message.
        Assert.Equal("Invalid File", LoadSettings(notSettings, DialogResult.Yes).Last())
    End Sub

    <Fact>
    Public Sub LoadSettingsTakesAFileWithNoMediaOrNoAssets()
        Dialogs.Answer(AddressOf Window.LoadAllDefaultsToolStripMenuItem.PerformClick, DialogResult.Yes)
        ' Both resets below are clicked without Dialogs.Answer, so their verbose confirmations are
        ' turned off first; an unanswered modal dialog would block the click.
        Window.VerboseMedia = False
        Window.VerboseAssets = False
        Window.ResetMediaToolStripMenuItem.PerformClick()
        Dim noMedia = SaveSettings()
        Window.ResetAssetsToolStripMenuItem.PerformClick()
        ' The first file has assets but no media, and the second has neither.
        Dim noAssets = SaveSettings()
        Window.ComboBoxMedia.Items.Add("Mine")
        For Each file In {noMedia, noAssets}
            ' Categories are emptied before each load, so the count of ten shows the file's
            ' categories were still read past the missing section.
            Window.CheckedListCategories.Items.Clear()
            Dim seen = LoadSettings(file, DialogResult.Yes)
            Assert.DoesNotContain("Invalid File", seen)
            ' The "Mine" entry is gone after the first load, so a file with no media entries
            ' clears the media list rather than leaving it alone.
            Assert.Empty(Window.ComboBoxMedia.Items)
            Assert.Equal(10, Window.CheckedListCategories.Items.Count)
        Next
        Assert.Empty(Window.ComboBoxAssetName.Items)
    End Sub

    <Fact>
    Public Sub AddAssetButtonCollectsTheFieldsAndEnablesExportAndReport()
        Dialogs.Answer(AddressOf Window.LoadAllDefaultsToolStripMenuItem.PerformClick, DialogResult.Yes)
        Window.ComboBoxAssetName.Text = "Quarterly Report"
        Window.TextBoxAssetDescription.Text = "Third quarter"
        ' Category indexes 1 and 3 and year index 2 are checked. The asset stores its checked
        ' categories joined with ", " and takes the media box's text, here the first default
        ' media.
        Window.CheckedListCategories.SetItemChecked(1, True)
        Window.CheckedListCategories.SetItemChecked(3, True)
        Window.CheckedListYearsUsed.SetItemChecked(2, True)
        Window.ButtonAddAsset.PerformClick()
        ' The first asset added sits at index 1, and Count reaches 2 after two adds, so the
        ' collection is numbered from 1.
        Dim asset = CType(Window.assetList(1), ComplexAsset)
        Assert.Equal({"Quarterly Report", "Third quarter", "Print, Advertising", "2008", "Adobe Document (PDF)"},
                     {asset.GetName, asset.GetDescription, asset.GetCategory, asset.GetYear, asset.GetMedia})
        ' Names longer than eight characters are cut to eight and followed by "...": "Quarterly
        ' Report" becomes "Quarterl...", while "Logo" is shown whole.
        Assert.Equal("Asset ""Quarterl..."" added to XML database.", Window.LabelStatus.Text)
        Assert.True(Window.ButtonFinished.Enabled)
        Assert.True(Window.ReportToolStripMenuItem.Enabled)
        Window.ComboBoxAssetName.Text = "Logo"
        Window.ButtonAddAsset.PerformClick()
        Assert.Equal("Asset ""Logo"" added to XML database.", Window.LabelStatus.Text)
        Assert.Equal(2, Window.assetList.Count)
        Assert.Equal("2", Window.TextBoxTotalAssets.Text)
    End Sub

    <Fact>
    Public Sub FinishedExportsEveryAssetNumberedFromOne()
        ' No defaults are loaded, so the category and year lists are empty and the media comes
        ' only from the typed "PDF".
        Window.ComboBoxAssetName.Text = "Brochure"
        Window.ComboBoxMedia.Text = "PDF"
        Window.ButtonAddAsset.PerformClick()
        Window.ComboBoxAssetName.Text = "Poster & Flyer"
        ' The ampersand in the name and the brackets in the description check that the export
        ' escapes text.
        Window.TextBoxAssetDescription.Text = "<A1> size"
        Window.ButtonAddAsset.PerformClick()
        Dim file = IO.Path.Combine(Folder, "assets.xml")
        Dialogs.Answer(AddressOf Window.ButtonFinished.PerformClick, file)
        Assert.Equal("2 Assets Saved to XML File.", Window.LabelStatus.Text)
        Dim assets = XElement.Load(file)...<asset>.ToArray()
        ' Ids run from 1 in the order of adding, and an asset with no description still gets an
        ' empty description element.
        Assert.Equal({"1", "Brochure", "PDF", ""}, {assets(0).<id>.Value, assets(0).<name>.Value, assets(0).<media>.Value, assets(0).<description>.Value})
        Assert.Equal({"2", "Poster & Flyer", "PDF", "<A1> size"}, {assets(1).<id>.Value, assets(1).<name>.Value, assets(1).<media>.Value, assets(1).<description>.Value})
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        Window.ExitToolStripMenuItem.PerformClick()
        ' Exit must dispose the window, not merely hide it.
        Assert.True(Window.IsDisposed)
    End Sub

End Class
