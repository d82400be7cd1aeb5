''' <summary>
''' Documentation window: a short guide to the program, set in the designer.
''' </summary>
Public Class Form4

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
