''' <summary>
''' Checks that exporting a two-row grid writes a tab-separated log named by the form's title,
''' holding the header and each row renumbered from 1: the No cells "7" and "9" come out as "1" and
''' "2".
''' </summary>
Public Class ExcelExportTests

    <Theory>
    <InlineData("相互参照", "相互参照_Log.xls")>
    <InlineData("ハイパーリンク修正結果", "HyperLink_Log.xls")>
    <InlineData("リンク復元", "HyperLink_Log.xls")>
    Public Sub ExportExcelFile_WritesTheGridToTheLogOnTheDesktop(ByVal Title As String, ByVal FileName As String)
        Dim LogPath = DesktopLog(FileName)
        ' Removed first, so the read below sees this export's file and not one left by an earlier
        ' run.
        File.Delete(LogPath)
        Dim Form = DefaultDataViewForm()
        Dim Grid = Form.DataGridView1
        DataGridView_Header_Set(Grid, 0)
        Grid.Rows.Add("7", "第1章", "図1", "5ページ参照", "12ページ参照")
        Grid.Rows.Add("9", "第2章", "表3", "P.8", "P.14")
        Form.Text = Title

        Assert.True(ExportExcelFile(Grid))

        Assert.Equal({"No" & vbTab & "ドキュメント" & vbTab & "リンク名" & vbTab & "更新前" & vbTab & "更新後",
                      "1" & vbTab & "第1章" & vbTab & "図1" & vbTab & "5ページ参照" & vbTab & "12ページ参照",
                      "2" & vbTab & "第2章" & vbTab & "表3" & vbTab & "P.8" & vbTab & "P.14"}, File.ReadAllLines(LogPath))
        File.Delete(LogPath)
    End Sub

End Class
