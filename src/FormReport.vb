''' <summary>
''' Report of the asset collection on the main window, numbered as the XML export numbers it.
''' </summary>
Public Class FormReport

    Private Sub FormReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim currentAsset As ComplexAsset
        Dim currentNumber As Integer = 1 'Numbered from 1, as in the XML export.
        Dim reportText As String = ""
        For Each currentAsset In Form1.assetList
            reportText &= "Asset " & currentNumber.ToString & vbNewLine
            reportText &= vbTab & "Name: " & currentAsset.GetName & vbNewLine
            reportText &= vbTab & "Category: " & currentAsset.GetCategory & vbNewLine
            reportText &= vbTab & "Years: " & currentAsset.GetYear & vbNewLine
            reportText &= vbTab & "Media: " & currentAsset.GetMedia & vbNewLine
            reportText &= vbTab & "Description: " & currentAsset.GetDescription & vbNewLine & vbNewLine
            currentNumber += 1
        Next currentAsset
        reportText &= "Total Assets in Collection: " & Form1.totalAssetNumber.ToString
        TextBoxReport.Text = reportText
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
