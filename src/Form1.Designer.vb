<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveProgramSettingsToXMLFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddAssetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddCategoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddMediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetAssetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetCategoriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetMediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadDefaultAssetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadDefaultCategoriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadDefaultMediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadAllDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgramOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextBoxAssetDescription = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBoxAssetName = New System.Windows.Forms.ComboBox
        Me.ComboBoxMedia = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonAddAsset = New System.Windows.Forms.Button
        Me.ButtonFinished = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxTotalAssets = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabelStatus = New System.Windows.Forms.Label
        Me.CheckedListCategories = New System.Windows.Forms.CheckedListBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.CheckedListYearsUsed = New System.Windows.Forms.CheckedListBox
        Me.ResetYearsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadDefaultYearsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DocumentationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(327, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveProgramSettingsToXMLFileToolStripMenuItem, Me.LoadSettingsToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveProgramSettingsToXMLFileToolStripMenuItem
        '
        Me.SaveProgramSettingsToXMLFileToolStripMenuItem.Name = "SaveProgramSettingsToXMLFileToolStripMenuItem"
        Me.SaveProgramSettingsToXMLFileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveProgramSettingsToXMLFileToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SaveProgramSettingsToXMLFileToolStripMenuItem.Text = "Save Settings"
        '
        'LoadSettingsToolStripMenuItem
        '
        Me.LoadSettingsToolStripMenuItem.Name = "LoadSettingsToolStripMenuItem"
        Me.LoadSettingsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LoadSettingsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.LoadSettingsToolStripMenuItem.Text = "Load Settings"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAssetToolStripMenuItem, Me.AddCategoryToolStripMenuItem, Me.AddMediaToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ReportToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'AddAssetToolStripMenuItem
        '
        Me.AddAssetToolStripMenuItem.Name = "AddAssetToolStripMenuItem"
        Me.AddAssetToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AddAssetToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AddAssetToolStripMenuItem.Text = "Add Asset"
        '
        'AddCategoryToolStripMenuItem
        '
        Me.AddCategoryToolStripMenuItem.Name = "AddCategoryToolStripMenuItem"
        Me.AddCategoryToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.AddCategoryToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AddCategoryToolStripMenuItem.Text = "Add Category"
        '
        'AddMediaToolStripMenuItem
        '
        Me.AddMediaToolStripMenuItem.Name = "AddMediaToolStripMenuItem"
        Me.AddMediaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.AddMediaToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AddMediaToolStripMenuItem.Text = "Add Media"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetAssetsToolStripMenuItem, Me.ResetCategoriesToolStripMenuItem, Me.ResetMediaToolStripMenuItem, Me.ResetYearsToolStripMenuItem, Me.LoadDefaultAssetsToolStripMenuItem, Me.LoadDefaultCategoriesToolStripMenuItem, Me.LoadDefaultMediaToolStripMenuItem, Me.LoadDefaultYearsToolStripMenuItem, Me.LoadAllDefaultsToolStripMenuItem, Me.ProgramOptionsToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ResetAssetsToolStripMenuItem
        '
        Me.ResetAssetsToolStripMenuItem.Name = "ResetAssetsToolStripMenuItem"
        Me.ResetAssetsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ResetAssetsToolStripMenuItem.Text = "Reset Assets"
        '
        'ResetCategoriesToolStripMenuItem
        '
        Me.ResetCategoriesToolStripMenuItem.Name = "ResetCategoriesToolStripMenuItem"
        Me.ResetCategoriesToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ResetCategoriesToolStripMenuItem.Text = "Reset Categories"
        '
        'ResetMediaToolStripMenuItem
        '
        Me.ResetMediaToolStripMenuItem.Name = "ResetMediaToolStripMenuItem"
        Me.ResetMediaToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ResetMediaToolStripMenuItem.Text = "Reset Media"
        '
        'LoadDefaultAssetsToolStripMenuItem
        '
        Me.LoadDefaultAssetsToolStripMenuItem.Name = "LoadDefaultAssetsToolStripMenuItem"
        Me.LoadDefaultAssetsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.LoadDefaultAssetsToolStripMenuItem.Text = "Load Default Assets"
        '
        'LoadDefaultCategoriesToolStripMenuItem
        '
        Me.LoadDefaultCategoriesToolStripMenuItem.Name = "LoadDefaultCategoriesToolStripMenuItem"
        Me.LoadDefaultCategoriesToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.LoadDefaultCategoriesToolStripMenuItem.Text = "Load Default Categories"
        '
        'LoadDefaultMediaToolStripMenuItem
        '
        Me.LoadDefaultMediaToolStripMenuItem.Name = "LoadDefaultMediaToolStripMenuItem"
        Me.LoadDefaultMediaToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.LoadDefaultMediaToolStripMenuItem.Text = "Load Default Media"
        '
        'LoadAllDefaultsToolStripMenuItem
        '
        Me.LoadAllDefaultsToolStripMenuItem.Name = "LoadAllDefaultsToolStripMenuItem"
        Me.LoadAllDefaultsToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.LoadAllDefaultsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.LoadAllDefaultsToolStripMenuItem.Text = "Load All Defaults"
        '
        'ProgramOptionsToolStripMenuItem
        '
        Me.ProgramOptionsToolStripMenuItem.Name = "ProgramOptionsToolStripMenuItem"
        Me.ProgramOptionsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ProgramOptionsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ProgramOptionsToolStripMenuItem.Text = "Program Options"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.Enabled = False
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ReportToolStripMenuItem.Text = "Report"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DocumentationToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'TextBoxAssetDescription
        '
        Me.TextBoxAssetDescription.Location = New System.Drawing.Point(21, 103)
        Me.TextBoxAssetDescription.Multiline = True
        Me.TextBoxAssetDescription.Name = "TextBoxAssetDescription"
        Me.TextBoxAssetDescription.Size = New System.Drawing.Size(296, 43)
        Me.TextBoxAssetDescription.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(228, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Asset Description"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Asset Name"
        '
        'ComboBoxAssetName
        '
        Me.ComboBoxAssetName.FormattingEnabled = True
        Me.ComboBoxAssetName.Location = New System.Drawing.Point(88, 54)
        Me.ComboBoxAssetName.Name = "ComboBoxAssetName"
        Me.ComboBoxAssetName.Size = New System.Drawing.Size(229, 21)
        Me.ComboBoxAssetName.TabIndex = 1
        '
        'ComboBoxMedia
        '
        Me.ComboBoxMedia.FormattingEnabled = True
        Me.ComboBoxMedia.Location = New System.Drawing.Point(54, 273)
        Me.ComboBoxMedia.Name = "ComboBoxMedia"
        Me.ComboBoxMedia.Size = New System.Drawing.Size(182, 21)
        Me.ComboBoxMedia.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 281)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Media"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Category"
        '
        'ButtonAddAsset
        '
        Me.ButtonAddAsset.Location = New System.Drawing.Point(242, 273)
        Me.ButtonAddAsset.Name = "ButtonAddAsset"
        Me.ButtonAddAsset.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAddAsset.TabIndex = 5
        Me.ButtonAddAsset.Text = "Add Asset"
        Me.ButtonAddAsset.UseVisualStyleBackColor = True
        '
        'ButtonFinished
        '
        Me.ButtonFinished.Enabled = False
        Me.ButtonFinished.Location = New System.Drawing.Point(198, 302)
        Me.ButtonFinished.Name = "ButtonFinished"
        Me.ButtonFinished.Size = New System.Drawing.Size(119, 23)
        Me.ButtonFinished.TabIndex = 6
        Me.ButtonFinished.Text = "Finished / Export All"
        Me.ButtonFinished.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 311)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Total Assets in Collection:"
        '
        'TextBoxTotalAssets
        '
        Me.TextBoxTotalAssets.Location = New System.Drawing.Point(148, 304)
        Me.TextBoxTotalAssets.Name = "TextBoxTotalAssets"
        Me.TextBoxTotalAssets.ReadOnly = True
        Me.TextBoxTotalAssets.Size = New System.Drawing.Size(44, 20)
        Me.TextBoxTotalAssets.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Status: "
        '
        'LabelStatus
        '
        Me.LabelStatus.AutoSize = True
        Me.LabelStatus.Location = New System.Drawing.Point(61, 34)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(0, 13)
        Me.LabelStatus.TabIndex = 14
        '
        'CheckedListCategories
        '
        Me.CheckedListCategories.FormattingEnabled = True
        Me.CheckedListCategories.Location = New System.Drawing.Point(75, 154)
        Me.CheckedListCategories.Name = "CheckedListCategories"
        Me.CheckedListCategories.Size = New System.Drawing.Size(242, 49)
        Me.CheckedListCategories.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 220)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Years Used"
        '
        'CheckedListYearsUsed
        '
        Me.CheckedListYearsUsed.FormattingEnabled = True
        Me.CheckedListYearsUsed.Location = New System.Drawing.Point(88, 214)
        Me.CheckedListYearsUsed.Name = "CheckedListYearsUsed"
        Me.CheckedListYearsUsed.Size = New System.Drawing.Size(229, 49)
        Me.CheckedListYearsUsed.TabIndex = 17
        '
        'ResetYearsToolStripMenuItem
        '
        Me.ResetYearsToolStripMenuItem.Name = "ResetYearsToolStripMenuItem"
        Me.ResetYearsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ResetYearsToolStripMenuItem.Text = "Reset Years"
        '
        'LoadDefaultYearsToolStripMenuItem
        '
        Me.LoadDefaultYearsToolStripMenuItem.Name = "LoadDefaultYearsToolStripMenuItem"
        Me.LoadDefaultYearsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.LoadDefaultYearsToolStripMenuItem.Text = "Load Default Years"
        '
        'DocumentationToolStripMenuItem
        '
        Me.DocumentationToolStripMenuItem.Name = "DocumentationToolStripMenuItem"
        Me.DocumentationToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.DocumentationToolStripMenuItem.Text = "Documentation"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.ClientSize = New System.Drawing.Size(327, 337)
        Me.Controls.Add(Me.CheckedListYearsUsed)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CheckedListCategories)
        Me.Controls.Add(Me.LabelStatus)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBoxTotalAssets)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ButtonFinished)
        Me.Controls.Add(Me.ButtonAddAsset)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBoxMedia)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBoxAssetName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxAssetDescription)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(335, 371)
        Me.MinimumSize = New System.Drawing.Size(335, 371)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Asset Management System 1.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddCategoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddMediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBoxAssetDescription As System.Windows.Forms.TextBox
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAssetName As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxMedia As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonAddAsset As System.Windows.Forms.Button
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetAssetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetCategoriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetMediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadDefaultAssetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadDefaultCategoriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadDefaultMediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveProgramSettingsToXMLFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonFinished As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTotalAssets As System.Windows.Forms.TextBox
    Friend WithEvents LoadAllDefaultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents AddAssetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckedListCategories As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckedListYearsUsed As System.Windows.Forms.CheckedListBox
    Friend WithEvents ResetYearsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadDefaultYearsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
