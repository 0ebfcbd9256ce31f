Namespace CrossReference
Public Class DataViewForm

    Private Sub ExcelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExcelButton.Click
        ExportExcelFile(DataGridView1)
    End Sub

End Class
End Namespace
