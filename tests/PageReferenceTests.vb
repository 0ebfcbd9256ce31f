''' <summary>
''' Checks that Reg_Search puts the given page number into each page-reference form (full-width
''' digits and spaces included, "page" lower-cased) and that Check_HyperLinkLName tidies link names.
''' </summary>
Public Class PageReferenceTests

    <Theory>
    <InlineData("5ページ参照", "12", "12ページ参照")>
    <InlineData("５ページ参照", "12", "12ページ参照")>
    <InlineData("see Page 9", "3", "see page 3")>
    <InlineData("see PAGE　１", "3", "see page 3")>
    <InlineData("図1 P.7", "4", "図1 P.4")>
    <InlineData("図1　P.７", "4", "図1 P.4")>
    Public Sub Reg_Search_RewritesEachPageReferenceForm(ByVal Text As String, ByVal Page As String, ByVal Expected As String)
        Assert.Equal(Expected, Reg_Search(Text, Page))
    End Sub

    <Fact>
    Public Sub Reg_Search_LeavesTextWithoutPageReference()
        ' A figure number with no page marker stays unchanged.
        Assert.Equal("図1 参照", Reg_Search("図1 参照", "4"))
    End Sub

    <Fact>
    Public Sub Check_HyperLinkLName_RemovesLineBreaksInMode1AndJoinsSpacesBeforePOtherwise()
        Assert.Equal("図1 P.7", Check_HyperLinkLName("図1" & vbCrLf & " P.7", 1))
        ' A run of full-width and ASCII spaces before "P." becomes one space.
        Assert.Equal("図1 P.7", Check_HyperLinkLName("図1　 　P.7", 0))
    End Sub

End Class
