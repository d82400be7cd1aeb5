''' <summary>
''' Program Options: one check box for each of the main window's verbose flags.
''' </summary>
Public Class FormOptions

    Private Sub FormOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Show the flags as they stand on the main window.
        CheckBoxVerboseCategory.Checked = Form1.VerboseCategory
        CheckBoxVerboseMedia.Checked = Form1.VerboseMedia
        CheckBoxVerboseAssets.Checked = Form1.VerboseAssets
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        'Write the flags back to the main window and close.
        Form1.VerboseCategory = CheckBoxVerboseCategory.Checked
        Form1.VerboseMedia = CheckBoxVerboseMedia.Checked
        Form1.VerboseAssets = CheckBoxVerboseAssets.Checked
        Me.Close()
    End Sub
End Class
