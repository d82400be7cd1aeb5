<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.TextBoxDocumentation = New System.Windows.Forms.TextBox
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TextBoxDocumentation
        '
        Me.TextBoxDocumentation.Lines = New String() { _
            "File menu", _
            "  Save Settings (Ctrl+S) writes the three message options and every category, year, asset and media entry to an XML settings file.", _
            "  Load Settings (Ctrl+L) replaces the options and the four lists with those of a settings file.", _
            "  Exit closes the program.", _
            "", _
            "Tools menu", _
            "  Add Asset (Ctrl+A), Add Category (Ctrl+Shift+C) and Add Media (Ctrl+M) ask for a name and add it to its list.", _
            "  Options: Reset Assets, Categories, Media or Years empties that list. Load Default Assets, Categories, Media or Years, and Load All Defaults, replace lists with the program's defaults. Program Options chooses which confirmation messages are shown.", _
            "  Report (Ctrl+R) lists the assets in the collection. It opens once an asset is in the collection.", _
            "", _
            "Asset fields", _
            "  Asset Name and Media: pick an entry or type one. Category and Years Used: check any number. Asset Description: free text.", _
            "", _
            "Add Asset button: adds an asset built from the fields to the collection, and the total goes up.", _
            "Finished / Export All button: writes the whole collection to an XML file.", _
            "", _
            "XML files", _
            "  Settings file: <settings> holds verbose_category, verbose_media and verbose_asset, then one category, year, asset or media element per entry.", _
            "  Asset file: <asset_collection> holds one <asset> per asset, with its id (1, 2, ...), name, category, year, media and description."}
        Me.TextBoxDocumentation.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxDocumentation.Multiline = True
        Me.TextBoxDocumentation.Name = "TextBoxDocumentation"
        Me.TextBoxDocumentation.ReadOnly = True
        Me.TextBoxDocumentation.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxDocumentation.Size = New System.Drawing.Size(460, 300)
        Me.TextBoxDocumentation.TabIndex = 0
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(397, 318)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 1
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(484, 353)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.TextBoxDocumentation)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.Text = "Documentation"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxDocumentation As System.Windows.Forms.TextBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
