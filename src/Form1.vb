''' <summary>
''' Lets the user build a list of assets, each with a name, a description, checked categories and
''' years, and a media type, and save them together as one XML document. Four pick lists
''' (categories, years, asset names, media) are filled in three ways: by hand through the Add menu
''' items, from the default arrays that Form1_Load fills, or from a settings XML file. Those same
''' lists, plus the three verbosity flags, can be written back out as a settings file.
''' ButtonAddAsset_Click reads the current selections into a new ComplexAsset, stores it in
''' assetList and raises totalAssetNumber, and ButtonFinished_Click then serializes assetList
''' through CreateXMLAssetFile. Both save paths first build the whole document as a string in a
''' shared field, then write that string to the path picked in a save dialog.
''' </summary>
Public Class Form1

    '''''''' Declarations """"""""
    Public VerboseCategory As Boolean = True
    ''' <summary>
    ''' These flags and VerboseCategory decide whether add and clear actions show a message box. All
    ''' three start True, are written to the settings file as "True" or "False", and are read back
    ''' with CBool.
    ''' </summary>
    Public VerboseMedia As Boolean = True
    Public VerboseAssets As Boolean = True
    ''' <summary>
    ''' Holds the last settings document built by CreateXMLSettingsFile; each build starts with a
    ''' plain assignment, not an append, so text from an earlier build never carries over.
    ''' </summary>
    Public XMLSettingsFile As String
    ''' <summary>
    ''' Holds the last asset document built by CreateXMLAssetFile, rebuilt from scratch on each call
    ''' in the same way.
    ''' </summary>
    Public XMLAssetFile As String
    ''' <summary>
    ''' An upper bound of 9 gives ten slots (0 to 9); Form1_Load fills every one, and the Load
    ''' Default menu items copy the whole array into the list with AddRange.
    ''' </summary>
    Public defaultCategories(9) As String
    ''' <summary>
    ''' Ten slots, filled by the countdown loop in Form1_Load with "2010" down to "2001".
    ''' </summary>
    Public defaultYears(9) As String
    ''' <summary>
    ''' Five slots; the Load Default handlers select index 0 after copying this array, which works
    ''' because all five are filled.
    ''' </summary>
    Public defaultMedia(4) As String
    Public defaultAssets(4) As String
    ''' <summary>
    ''' Holds ComplexAsset objects in the order they were added; CreateXMLAssetFile numbers them
    ''' from 1 in this order, so an asset's id is its position and is not stored on the object.
    ''' </summary>
    Public assetList As Collection = New Collection
    ''' <summary>
    ''' Raised by one per asset added and shown in TextBoxTotalAssets, which Form1_Load sets to "0"
    ''' to match this starting value.
    ''' </summary>
    Public totalAssetNumber As Integer = 0
    '''''''' End Declarations """"""""

    Private Sub CreateXMLSettingsFile()
        'Generates the settings file as an XML Document.  This creates the string that will then be written to the file.
        XMLSettingsFile = "<xml version=""1.0"" encoding=""utf-8"">" & vbNewLine
        ' The order written is flags, categories, years, assets, media; the loader finds each
        ' element by name, so it does not depend on this order.
        XMLSettingsFile &= "<settings>" & vbNewLine
        XMLSettingsFile &= vbTab & "<verbose_category>"
        ' Boolean.ToString gives "True" or "False", which CBool reads back when loading, so these
        ' values need no escaping.
        XMLSettingsFile &= VerboseCategory.ToString()
        XMLSettingsFile &= "</verbose_category>" & vbNewLine
        XMLSettingsFile &= vbTab & "<verbose_media>"
        XMLSettingsFile &= VerboseMedia.ToString()
        XMLSettingsFile &= "</verbose_media>" & vbNewLine
        XMLSettingsFile &= vbTab & "<verbose_asset>"
        XMLSettingsFile &= VerboseAssets.ToString()
        XMLSettingsFile &= "</verbose_asset>" & vbNewLine
        Dim currentItem As String
        ' Every item in the list is written, checked or not, so check marks are not part of the
        ' saved settings.
        For Each currentItem In CheckedListCategories.Items
            'Iterate through Category Items
            XMLSettingsFile &= vbTab & "<category>"
            ' Escape turns <, >, &, " and ' into entities, so "R&D" is written as "R&amp;D" and
            ' cannot break the markup; when loading, the element's text gives back "R&D".
            XMLSettingsFile &= System.Security.SecurityElement.Escape(currentItem)
            XMLSettingsFile &= "</category>" & vbNewLine
        Next currentItem
        For Each currentItem In CheckedListYearsUsed.Items
            'Iterate through Year Items
            XMLSettingsFile &= vbTab & "<year>"
            XMLSettingsFile &= System.Security.SecurityElement.Escape(currentItem)
            XMLSettingsFile &= "</year>" & vbNewLine
        Next currentItem
        For Each currentItem In ComboBoxAssetName.Items
            'Iterate through Assets
            XMLSettingsFile &= vbTab & "<asset>"
            XMLSettingsFile &= System.Security.SecurityElement.Escape(currentItem)
            XMLSettingsFile &= "</asset>" & vbNewLine
        Next currentItem
        For Each currentItem In ComboBoxMedia.Items
            'Iterate through Media Items
            XMLSettingsFile &= vbTab & "<media>"
            XMLSettingsFile &= System.Security.SecurityElement.Escape(currentItem)
            XMLSettingsFile &= "</media>" & vbNewLine
        Next currentItem
        XMLSettingsFile &= "</settings>" & vbNewLine
        XMLSettingsFile &= "</xml>" & vbNewLine
    End Sub

    ''' <summary>
    ''' Builds the asset collection document with one &lt;asset&gt; block per ComplexAsset in
    ''' assetList, each holding id, name, category, year, media and description elements.
    ''' </summary>
    Private Sub CreateXMLAssetFile()
        Dim currentAsset As ComplexAsset
        Dim currentNumber As Integer = 1 'We start our asset numbering at 1, not 0.
        XMLAssetFile = "<xml version=""1.0"" encoding=""utf-8"">" & vbNewLine
        XMLAssetFile &= "<asset_collection>" & vbNewLine
        ' A Collection enumerates in insertion order, so three added assets get ids 1, 2 and 3 in
        ' the order they were added, and the ids are recomputed on every call.
        For Each currentAsset In assetList
            XMLAssetFile &= vbTab & "<asset>"
            ' The id is an integer, so it is written without escaping.
            XMLAssetFile &= vbNewLine & vbTab & vbTab & "<id>" & currentNumber.ToString & "</id>"
            XMLAssetFile &= vbNewLine & vbTab & vbTab & "<name>" & System.Security.SecurityElement.Escape(currentAsset.GetName) & "</name>"
            XMLAssetFile &= vbNewLine & vbTab & vbTab & "<category>" & System.Security.SecurityElement.Escape(currentAsset.GetCategory) & "</category>"
            ' Category and year hold the comma-joined strings built in ButtonAddAsset_Click, for
            ' example "2010, 2008", stored as one element rather than one element per entry.
            XMLAssetFile &= vbNewLine & vbTab & vbTab & "<year>" & System.Security.SecurityElement.Escape(currentAsset.GetYear) & "</year>"
            XMLAssetFile &= vbNewLine & vbTab & vbTab & "<media>" & System.Security.SecurityElement.Escape(currentAsset.GetMedia) & "</media>"
            XMLAssetFile &= vbNewLine & vbTab & vbTab & "<description>" & System.Security.SecurityElement.Escape(currentAsset.GetDescription) & "</description>" & vbNewLine & vbTab & "</asset>" & vbNewLine
            currentNumber += 1
        Next currentAsset
        XMLAssetFile &= "</asset_collection>" & vbNewLine
        XMLAssetFile &= "</xml>" & vbNewLine
    End Sub


    ''' <summary>
    ''' Only fills the default arrays used by the Load Default menu items; it puts nothing into the
    ''' lists themselves.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Initialize the Category Defaults.  The categories listed here are the program's defaults and can be reset to using the Options Menu
        defaultCategories(0) = "New Media"
        defaultCategories(1) = "Print"
        defaultCategories(2) = "Management"
        defaultCategories(3) = "Advertising"
        defaultCategories(4) = "Alpha Project"
        defaultCategories(5) = "Beta Project"
        defaultCategories(6) = "Gamma Project"
        defaultCategories(7) = "Delta Project"
        defaultCategories(8) = "Epsilon Project"
        defaultCategories(9) = "Needs Revision"

        Dim i As Integer = 0

        Dim currentYear As Integer
        Dim yearMinimum As Integer

        currentYear = 2010
        yearMinimum = 2001

        ' The start value is read once, so the loop counts down from 2010 to 2001 while i counts
        ' up: i=0 gets "2010" and i=9 gets "2001", which fills all ten slots of defaultYears.
        For currentYear = currentYear To yearMinimum Step -1
            defaultYears(i) = currentYear.ToString
            i += 1
        Next

        defaultAssets(0) = "Asset 1"
        defaultAssets(1) = "Asset 2"
        defaultAssets(2) = "Asset 3"
        defaultAssets(3) = "Asset 4"
        defaultAssets(4) = "Asset 5"

        defaultMedia(0) = "Adobe Document (PDF)"
        defaultMedia(1) = "MS-Word Document (DOC)"
        defaultMedia(2) = "Image File (JPEG)"
        defaultMedia(3) = "Image File (GIF)"
        defaultMedia(4) = "Text File (TXT)"
        ' Matches the starting value of totalAssetNumber.
        TextBoxTotalAssets.Text = "0"
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        'Display the About Box Form
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' Adds a typed name to the asset name list; the list accepts duplicates, so a name entered
    ''' twice appears twice.
    ''' </summary>
    Private Sub AddAssetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAssetToolStripMenuItem.Click
        Dim assetName As String
        ' A cancelled prompt returns an empty string, and then nothing is added.
        assetName = InputBox("Enter a Name for the Asset", "Asset Name")
        If assetName = "" Then Exit Sub
        ComboBoxAssetName.Items.Add(assetName)
        ' Puts the new name into the combo box's edit text in place of any selected text;
        ' ComboBoxAssetName.Text is what ButtonAddAsset_Click uses as the asset's name.
        ComboBoxAssetName.SelectedText = assetName
        If VerboseAssets = True Then MsgBox("Asset '" & assetName & "' added.")
        LabelStatus.Text = "Asset Added."
    End Sub

    ''' <summary>
    ''' New categories are added unchecked, and only checked categories are copied into an asset.
    ''' </summary>
    Private Sub AddCategoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCategoryToolStripMenuItem.Click
        Dim categoryName As String
        categoryName = InputBox("Enter a Name for the Category", "Category Name")
        If categoryName = "" Then Exit Sub
        CheckedListCategories.Items.Add(categoryName)
        If VerboseCategory = True Then MsgBox("Category '" & categoryName & "' added.")
        LabelStatus.Text = "Category Added."
    End Sub

    ''' <summary>
    ''' Same pattern as the asset names, using the media list and VerboseMedia.
    ''' </summary>
    Private Sub AddMediaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMediaToolStripMenuItem.Click
        Dim mediaName As String
        mediaName = InputBox("Enter a Name for the Media", "Media Name")
        If mediaName = "" Then Exit Sub
        ComboBoxMedia.Items.Add(mediaName)
        ComboBoxMedia.SelectedText = mediaName
        If VerboseMedia = True Then MsgBox("Media '" & mediaName & "' added.")
        LabelStatus.Text = "Media Added."
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Show displays the form's default instance without blocking, so this window stays usable
    ''' while the options are open.
    ''' </summary>
    Private Sub ProgramOptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramOptionsToolStripMenuItem.Click
        FormOptions.Show()
    End Sub

    ''' <summary>
    ''' Clears the list with no Yes/No prompt, unlike the Load Default items; when the message is
    ''' shown, it appears before the list is emptied.
    ''' </summary>
    Private Sub ResetCategoriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetCategoriesToolStripMenuItem.Click
        If VerboseCategory = True Then MsgBox("Categories cleared.")
        CheckedListCategories.Items.Clear()
        LabelStatus.Text = "Categories Cleared."
    End Sub

    ''' <summary>
    ''' Years have no verbosity flag of their own, so this uses VerboseCategory.
    ''' </summary>
    Private Sub ResetYearsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetYearsToolStripMenuItem.Click
        If VerboseCategory = True Then MsgBox("Years cleared.")
        CheckedListYearsUsed.Items.Clear()
        LabelStatus.Text = "Years Cleared."
    End Sub

    ''' <summary>
    ''' Only the name list is cleared; assets already stored in assetList and the total count are
    ''' left as they are.
    ''' </summary>
    Private Sub ResetAssetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetAssetsToolStripMenuItem.Click
        If VerboseAssets = True Then MsgBox("Assets cleared.")
        ComboBoxAssetName.Items.Clear()
        LabelStatus.Text = "Assets Cleared."
    End Sub

    Private Sub ResetMediaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetMediaToolStripMenuItem.Click
        If VerboseMedia = True Then MsgBox("Media cleared.")
        ComboBoxMedia.Items.Clear()
        LabelStatus.Text = "Media Cleared."
    End Sub

    ''' <summary>
    ''' The document is built before the dialog opens, from the lists as they stand at the click. A
    ''' cancelled dialog leaves FileName empty, so nothing is written, and WriteAllText with append
    ''' set to False replaces any existing file.
    ''' </summary>
    Private Sub SaveProgramSettingsToXMLFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveProgramSettingsToXMLFileToolStripMenuItem.Click
        'Open an Instance of the SaveDialogBox
        Dim nSaveFileDialog As SaveFileDialog
        Call CreateXMLSettingsFile() 'Generate the XML Settings File
        nSaveFileDialog = New SaveFileDialog
        nSaveFileDialog.Filter = "XML Settings Document|*.xml"
        nSaveFileDialog.Title = "Save Program Settings"
        nSaveFileDialog.ShowDialog()
        If Not nSaveFileDialog.FileName = "" Then
            My.Computer.FileSystem.WriteAllText(nSaveFileDialog.FileName, XMLSettingsFile, False) 'Write to the XML File Data from the Variable.
            MsgBox("XML File Saved.")
        End If
    End Sub

    ''' <summary>
    ''' Replaces all four lists and the three flags from a chosen settings file after a Yes answer;
    ''' No and Cancel both leave everything as it was.
    ''' </summary>
    Private Sub LoadSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSettingsToolStripMenuItem.Click
        'Open an Instance of the OpenFileDialog
        Dim nFileDialog As OpenFileDialog
        nFileDialog = New OpenFileDialog
        nFileDialog.Filter = "XML Document|*.xml"
        nFileDialog.Title = "Open Program Settings File"
        nFileDialog.ShowDialog()
        ' A cancelled dialog leaves FileName empty, so nothing is loaded.
        If Not nFileDialog.FileName = "" Then
            Dim nSettingsFile As System.Xml.Linq.XElement
            Try
                Dim verbosityAreYouSure As MsgBoxResult
                verbosityAreYouSure = MsgBox("This will erase any existing settings.  Are you sure?", MsgBoxStyle.YesNoCancel, "Warning")
                If verbosityAreYouSure = vbYes Then
                    ' Parsing and every conversion run inside the Try, so a file that fails to
                    ' parse or convert ends in the Invalid File message rather than an unhandled
                    ' exception.
                    nSettingsFile = System.Xml.Linq.XElement.Load(nFileDialog.FileName)
                    ' The ... descendant axis finds the element at any depth under the root, and
                    ' Value takes the text of the first match; "True" or "False", as written by
                    ' CreateXMLSettingsFile, converts back with CBool.
                    VerboseCategory = CBool(nSettingsFile...<verbose_category>.Value)
                    VerboseAssets = CBool(nSettingsFile...<verbose_asset>.Value)
                    VerboseMedia = CBool(nSettingsFile...<verbose_media>.Value)
                    ' The lists are cleared only after the file has parsed and the flags have
                    ' converted, so a file that fails at those steps leaves the lists untouched.
                    ComboBoxAssetName.Items.Clear()
                    CheckedListCategories.Items.Clear()
                    CheckedListYearsUsed.Items.Clear()
                    ComboBoxMedia.Items.Clear()
                    Dim currentCategory As String
                    Dim catCounter As Integer = 0
                    Dim yearCounter As Integer = 0
                    Dim mediaCounter As Integer = 0
                    Dim assetCounter As Integer = 0
                    Dim currentYears As String
                    Dim currentMedia As String
                    Dim currentAsset As String
                    ' Each XElement is converted to a String for the loop variable, which yields
                    ' its text content with entities such as &amp; turned back into &.
                    For Each currentCategory In nSettingsFile...<category>
                        CheckedListCategories.Items.Add(currentCategory)
                        ' The counters only feed the summary message; a file saved right after
                        ' loading all defaults reports 10 categories, 10 years, 5 media types and
                        ' 5 assets.
                        catCounter += 1
                    Next currentCategory
                    For Each currentYears In nSettingsFile...<year>
                        CheckedListYearsUsed.Items.Add(currentYears)
                        yearCounter += 1
                    Next currentYears
                    For Each currentMedia In nSettingsFile...<media>
                        ComboBoxMedia.Items.Add(currentMedia)
                        mediaCounter += 1
                    Next currentMedia
                    For Each currentAsset In nSettingsFile...<asset>
                        ComboBoxAssetName.Items.Add(currentAsset)
                        assetCounter += 1
                    Next currentAsset
                    MsgBox("Settings loaded: " & vbNewLine & catCounter.ToString & " categories," & vbNewLine & yearCounter.ToString & " years, " & mediaCounter.ToString & " media types, " & vbNewLine & " and " & assetCounter.ToString & " assets.")
                    ' The first entry is selected only where the file had a <media> or <asset>
                    ' entry; an empty list has no index 0.
                    If ComboBoxMedia.Items.Count > 0 Then ComboBoxMedia.SelectedIndex = 0
                    If ComboBoxAssetName.Items.Count > 0 Then ComboBoxAssetName.SelectedIndex = 0
                End If

            Catch ex As Exception
                MsgBox("This does not appear to be a valid XML settings file.", MsgBoxStyle.Critical, "Invalid File")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Only Yes goes ahead; Clear followed by AddRange copies the five default names in array
    ''' order, and no entry is selected afterwards.
    ''' </summary>
    Private Sub LoadDefaultAssetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadDefaultAssetsToolStripMenuItem.Click
        'Add the program default assets to the current list.  If The list has items already, it will kill them.
        Dim AreYouSure As MsgBoxResult
        AreYouSure = MsgBox("This will erase existing items.  Are you sure?", MsgBoxStyle.YesNoCancel)
        If AreYouSure = vbYes Then
            Try
                ComboBoxAssetName.Items.Clear()
                ComboBoxAssetName.Items.AddRange(defaultAssets)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub LoadDefaultCategoriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadDefaultCategoriesToolStripMenuItem.Click
        'Add the program default categories to the current list.  If the list has items already, it will kill them.
        Dim AreYouSure As MsgBoxResult
        AreYouSure = MsgBox("This will erase existing categories.  Are you sure?", MsgBoxStyle.YesNoCancel)
        If AreYouSure = vbYes Then
            Try
                CheckedListCategories.Items.Clear()
                CheckedListCategories.Items.AddRange(defaultCategories)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub LoadDefaultMediaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadDefaultMediaToolStripMenuItem.Click
        'Add the program default media to the current list.  If the list has items already, it will kill them.
        Dim AreYouSure As MsgBoxResult
        AreYouSure = MsgBox("This will erase existing media.  Are you sure?", MsgBoxStyle.YesNoCancel)
        If AreYouSure = vbYes Then
            Try
                ComboBoxMedia.Items.Clear()
                ComboBoxMedia.Items.AddRange(defaultMedia)
                ' Index 0 exists because defaultMedia holds five filled entries.
                ComboBoxMedia.SelectedIndex = 0
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub LoadDefaultYearsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadDefaultYearsToolStripMenuItem.Click
        'Add the program default years to the current list.  If the list has items already, it will kill them.
        Dim AreYouSure As MsgBoxResult
        AreYouSure = MsgBox("This will erase existing years.  Are you sure?", MsgBoxStyle.YesNoCancel)
        If AreYouSure = vbYes Then
            Try
                CheckedListYearsUsed.Items.Clear()
                CheckedListYearsUsed.Items.AddRange(defaultYears)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Resets all four lists from the default arrays, years included, behind a single confirmation,
    ''' then selects the first entry in the media list and the asset name list.
    ''' </summary>
    Private Sub LoadAllDefaultsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadAllDefaultsToolStripMenuItem.Click
        Dim AreYouSure As MsgBoxResult
        AreYouSure = MsgBox("This will erase any existing media, categories, and assets from the dropdown lists.  Are you sure?", MsgBoxStyle.YesNoCancel, "Warning")
        If AreYouSure = vbYes Then
            Try
                ComboBoxMedia.Items.Clear()
                ComboBoxMedia.Items.AddRange(defaultMedia)
                ComboBoxMedia.SelectedIndex = 0
                CheckedListCategories.Items.Clear()
                CheckedListCategories.Items.AddRange(defaultCategories)
                CheckedListYearsUsed.Items.Clear()
                CheckedListYearsUsed.Items.AddRange(defaultYears)
                ComboBoxAssetName.Items.Clear()
                ComboBoxAssetName.Items.AddRange(defaultAssets)
                ComboBoxAssetName.SelectedIndex = 0
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub ButtonAddAsset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddAsset.Click
        'Take the values from the GUI and populate them into a new Instance of the ComplexAsset class.  Stuff that object into the collection, increment our total number and keep going (Success Message).
        'Categories is Checked List Box, we have to go through each checked box explicitly and parse the selected items.
        Dim categoryList As String = ""
        Dim sCategory As String
        Dim yearList As String = ""
        Dim sYear As String
        Dim ComplexAssetAdd As ComplexAsset

        ' CheckedItems yields only checked entries, in list order. The first is taken as is and
        ' later ones get a ", " prefix, so checking Print and then Advertising gives "Print,
        ' Advertising", and checking nothing leaves an empty string.
        For Each sCategory In CheckedListCategories.CheckedItems
            If categoryList = "" Then
                categoryList = sCategory
            Else
                categoryList &= ", " & sCategory
            End If
        Next sCategory

        ' Same joining for years, so checking 2010 and 2007 gives "2010, 2007".
        For Each sYear In CheckedListYearsUsed.CheckedItems
            If yearList = "" Then
                yearList = sYear
            Else
                yearList &= ", " & sYear
            End If
        Next sYear

        ' The arguments go in the order name, description, categories, media, years; the asset
        ' keeps whatever the controls hold, including empty text.
        ComplexAssetAdd = New ComplexAsset(ComboBoxAssetName.Text, TextBoxAssetDescription.Text, categoryList, ComboBoxMedia.Text, yearList)
        Dim tempString As String
        ' Only the status line is shortened: "Gamma Project" has 13 characters and becomes "Gamma
        ' Pr...", while the stored asset keeps the full name.
        If ComboBoxAssetName.Text.Length > 8 Then
            tempString = ComboBoxAssetName.Text.Substring(0, 8) & "..."
        Else
            tempString = ComboBoxAssetName.Text
        End If
        LabelStatus.Text = "Asset " & ControlChars.Quote & tempString & ControlChars.Quote & " added to XML database."
        ' The asset is stored and counted in the same step, so totalAssetNumber matches
        ' assetList.Count unless other code changes one of them.
        assetList.Add(ComplexAssetAdd)
        totalAssetNumber += 1
        TextBoxTotalAssets.Text = totalAssetNumber.ToString()
        ' Refresh repaints the text box at once instead of waiting for the next paint.
        TextBoxTotalAssets.Refresh()
        ' Saving and reporting become available once an asset exists; this form's code does not
        ' disable them again.
        ButtonFinished.Enabled = True
        ReportToolStripMenuItem.Enabled = True
    End Sub


    ''' <summary>
    ''' The document is built from every asset in assetList before the dialog opens, and cancelling
    ''' leaves FileName empty, so nothing is written. The status count uses totalAssetNumber, which
    ''' equals the number of &lt;asset&gt; entries written while ButtonAddAsset_Click is the only
    ''' code changing either.
    ''' </summary>
    Private Sub ButtonFinished_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFinished.Click
        'The Finished Button writes the whole asset collection into one XML File.
        Dim nSaveFileDialog As SaveFileDialog
        Call CreateXMLAssetFile() 'Generate the XML Asset File
        nSaveFileDialog = New SaveFileDialog
        nSaveFileDialog.Filter = "XML Document|*.xml"
        nSaveFileDialog.Title = "Save Asset Collection to XML File"
        nSaveFileDialog.ShowDialog()
        If Not nSaveFileDialog.FileName = "" Then
            My.Computer.FileSystem.WriteAllText(nSaveFileDialog.FileName, XMLAssetFile, False) 'Write to the XML File Data from the Variable.
            LabelStatus.Text = totalAssetNumber.ToString() & " Assets Saved to XML File."
        End If
    End Sub

    ''' <summary>
    ''' Shows the default instance of the report form without blocking this window.
    ''' </summary>
    Private Sub ReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportToolStripMenuItem.Click
        'Open the Report Maker Form
        FormReport.Show()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    ''' <summary>
    ''' Shows the default instance of Form4 without blocking this window.
    ''' </summary>
    Private Sub DocumentationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentationToolStripMenuItem.Click
        Form4.Show()
    End Sub
End Class
