''' <summary>
''' Each test gets a new default instance of the main window, shown as the program shows it.
''' </summary>
Public MustInherit Class MainWindowTest
    Implements IDisposable

    Protected ReadOnly Window As Form1
    Protected ReadOnly Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName

    Protected Sub New()
        Global.AssetManagementSystem.My.MyProject.Forms.Form1 = Nothing
        Window = Global.AssetManagementSystem.My.MyProject.Forms.Form1
        Window.Show()
    End Sub

    ''' <returns>The file that File > Save Settings wrote.</returns>
    Protected Function SaveSettings() As String
        Dim file = IO.Path.Combine(Folder, IO.Path.GetRandomFileName() & ".xml")
        Dialogs.Answer(AddressOf Window.SaveProgramSettingsToXMLFileToolStripMenuItem.PerformClick, file, DialogResult.OK)
        Return file
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.AssetManagementSystem.My.MyProject.Forms.Form1 = Nothing
        IO.Directory.Delete(Folder, True)
    End Sub

End Class
