<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOptions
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
        Me.CheckBoxVerboseCategory = New System.Windows.Forms.CheckBox
        Me.CheckBoxVerboseMedia = New System.Windows.Forms.CheckBox
        Me.CheckBoxVerboseAssets = New System.Windows.Forms.CheckBox
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'CheckBoxVerboseCategory
        '
        Me.CheckBoxVerboseCategory.AutoSize = True
        Me.CheckBoxVerboseCategory.Location = New System.Drawing.Point(12, 12)
        Me.CheckBoxVerboseCategory.Name = "CheckBoxVerboseCategory"
        Me.CheckBoxVerboseCategory.Size = New System.Drawing.Size(232, 17)
        Me.CheckBoxVerboseCategory.TabIndex = 0
        Me.CheckBoxVerboseCategory.Text = "Show category and year messages"
        Me.CheckBoxVerboseCategory.UseVisualStyleBackColor = True
        '
        'CheckBoxVerboseMedia
        '
        Me.CheckBoxVerboseMedia.AutoSize = True
        Me.CheckBoxVerboseMedia.Location = New System.Drawing.Point(12, 35)
        Me.CheckBoxVerboseMedia.Name = "CheckBoxVerboseMedia"
        Me.CheckBoxVerboseMedia.Size = New System.Drawing.Size(232, 17)
        Me.CheckBoxVerboseMedia.TabIndex = 1
        Me.CheckBoxVerboseMedia.Text = "Show media messages"
        Me.CheckBoxVerboseMedia.UseVisualStyleBackColor = True
        '
        'CheckBoxVerboseAssets
        '
        Me.CheckBoxVerboseAssets.AutoSize = True
        Me.CheckBoxVerboseAssets.Location = New System.Drawing.Point(12, 58)
        Me.CheckBoxVerboseAssets.Name = "CheckBoxVerboseAssets"
        Me.CheckBoxVerboseAssets.Size = New System.Drawing.Size(232, 17)
        Me.CheckBoxVerboseAssets.TabIndex = 2
        Me.CheckBoxVerboseAssets.Text = "Show asset messages"
        Me.CheckBoxVerboseAssets.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(169, 88)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 3
        Me.ButtonOK.Text = "&OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'FormOptions
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(256, 123)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.CheckBoxVerboseAssets)
        Me.Controls.Add(Me.CheckBoxVerboseMedia)
        Me.Controls.Add(Me.CheckBoxVerboseCategory)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormOptions"
        Me.ShowInTaskbar = False
        Me.Text = "Program Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBoxVerboseCategory As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVerboseMedia As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVerboseAssets As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
End Class
