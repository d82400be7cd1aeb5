''' <summary>
''' Answers the modal dialogs that one click opens. A timer, started before the click, finds the
''' modal form in Application.OpenForms and gives it the next answer: a DialogResult is set on the
''' form; a string fills its text box or file-name box and presses its AcceptButton. A dialog with
''' no answer left is cancelled, so that a test fails rather than hangs.
''' </summary>
Friend Module Dialogs

    ''' <returns>The caption of each dialog, in the order they opened.</returns>
    Public Function Answer(ByVal click As Action, ByVal ParamArray answers() As Object) As List(Of String)
        Dim seen As New List(Of String)
        Dim pending As New Queue(Of Object)(answers)
        Dim answered As Form = Nothing
        Dim ticker As New Timer With {.Interval = 50}
        AddHandler ticker.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    If dialog.Modal AndAlso dialog IsNot answered Then
                        answered = dialog
                        seen.Add(dialog.Text)
                        Dim reply As Object = If(pending.Count > 0, pending.Dequeue(), DialogResult.Cancel)
                        If TypeOf reply Is DialogResult Then
                            dialog.DialogResult = CType(reply, DialogResult)
                        Else
                            EditBox(dialog).Text = CStr(reply)
                            CType(dialog.AcceptButton, Button).PerformClick()
                        End If
                        Exit For
                    End If
                Next
            End Sub
        ticker.Start()
        Try
            click()
        Finally
            ticker.Dispose()
        End Try
        Return seen
    End Function

    Private Function EditBox(ByVal parent As Control) As Control
        For Each child As Control In parent.Controls
            Dim combo = TryCast(child, ComboBox)
            If TypeOf child Is TextBox OrElse (combo IsNot Nothing AndAlso combo.DropDownStyle <> ComboBoxStyle.DropDownList) Then Return child
            Dim found = EditBox(child)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

End Module
