Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The application framework opens this form at start and ends the program when it closes.
        ''' It is the default instance, so other forms reach the same window through Form1.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AssetManagementSystem.Form1
        End Sub

    End Class

End Namespace
