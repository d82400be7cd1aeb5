Imports AssetManagementSystem.My

''' <summary>
''' Checks the start-up path that picks the main form, and the About box's values taken from the
''' assembly and resources.
''' </summary>
Public Class StartTests
    Inherits MainWindowTest

    ''' <summary>Reaches the application's protected start members as the framework does.</summary>
    Private Class Start
        Inherits MyApplication
        ''' <summary>
        ''' OnCreateMainForm is protected, so this subclass calls it and returns the MainForm it
        ''' sets.
        ''' </summary>
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesTheDefaultForm1TheMainForm()
        ' The main form the start-up path creates must be the same default Form1 instance that the
        ' test base class already showed.
        Assert.Same(Window, New Start().CreateMainForm())
        Assert.Equal("Asset Management System 1.0", Window.Text)
    End Sub

    <Fact>
    Public Sub HelpAboutShowsTheAssemblyValuesAndResources()
        Window.AboutToolStripMenuItem.PerformClick()
        Dim about = MyProject.Forms.AboutBox1
        Assert.True(about.Visible)
        Assert.Equal("About Asset Management System", about.Text)
        Assert.Equal("Asset Management System", about.LabelProductName.Text)
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
        Assert.Equal("Copyright 2007-2008", about.LabelCopyright.Text)
        Assert.Equal("Sample Author, author@mail.example", about.LabelCompanyName.Text)
        ' The logo image must load from the resources.
        Assert.NotNull(about.LogoPictureBox.Image)
        Assert.StartsWith("Asset Management System keeps pick lists", about.TextBoxDescription.Text)
        ' OK must close and dispose the About box.
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

End Class
