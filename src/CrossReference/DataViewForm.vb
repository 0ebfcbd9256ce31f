Imports System.Data.OleDb

Namespace CrossReference
Public Class DataViewForm

    ''' <summary>
    ''' Passes the grid itself, not a copy of its data, so the export sees the rows exactly as they
    ''' stand, including any cells already rewritten by HyperLinkButton_Click.
    ''' </summary>
    Private Sub ExcelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExcelButton.Click
        ExportExcelFile(DataGridView1)
    End Sub

    ''' <summary>
    ''' Relinks each link that リンク復元 left at flag "-1" to the destination document and name typed
    ''' into its row, through the day's database that Set_HyperLinks put in dbpath.
    ''' </summary>
    Private Sub HyperLinkButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HyperLinkButton.Click
        Dim DBconnection As New OleDbConnection
        Dim DBcommand As New OleDbCommand
        Dim Result As String

        ' The loop below reads cells 1 to 5 of each row, so a grid with fewer than six columns
        ' would index past its last column; leaving early avoids that.
        If DataGridView1.ColumnCount < 6 Then
            Exit Sub
        End If

        DBconnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" + dbpath.Text
        DBcommand.Connection = DBconnection
        ' One connection, opened here and closed after the loop, serves every Update_HyperLinkSet
        ' call through the shared DBcommand.
        DBconnection.Open()

        For Each Row As DataGridViewRow In DataGridView1.Rows
            ' All three tests run on every row, because VB's And does not short-circuit. Only rows
            ' still flagged "-1" and holding both a document and a name are sent.
            If Row.Cells(5).Value = "-1" And Trim(Row.Cells(3).Value) <> "" And Trim(Row.Cells(4).Value) <> "" Then
                Result = Update_HyperLinkSet(Row.Cells(1).Value, Row.Cells(2).Value, Row.Cells(3).Value, Row.Cells(4).Value, DBcommand)
                ' An empty Result leaves the row untouched and still flagged. Otherwise Result
                ' holds document and name joined by "$?$": "a.indd$?$link1" splits into "a.indd"
                ' and "link1".
                If Result <> "" Then
                    Dim Destination = Split(Result, "$?$")
                    Row.Cells(3).Value = Destination(0)
                    Row.Cells(4).Value = Destination(1)
                    ' Clearing the flag keeps a second click from sending the same row again.
                    Row.Cells(5).Value = ""
                End If
            End If
        Next

        DBconnection.Close()
        Me.Text = "ハイパーリンク修正結果"
    End Sub

    Private Sub DataViewForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' Runs whenever the form closes, by any route.
        DeleteMDB()
    End Sub

End Class
End Namespace
