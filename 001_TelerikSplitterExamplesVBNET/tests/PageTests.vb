Imports Xunit

''' <summary>
''' Each page of the running VB site, opened and used over HTTP.
''' </summary>
Public Class PageTests

    <Theory>
    <InlineData("SplitterOrientation/SplitterOrientation.aspx", "form1 RadSplitter1 RadPane1 RadSplitBar1 RadPane2 RadSplitter2 RadPane3 RadSplitBar2 RadPane4")>
    <InlineData("test.aspx", "form1")>
    Public Sub LayoutPageShowsItsControlsInOrder(page As String, ids As String)
        SiteClient.AssertIdsInOrder(New SiteClient().Open(page), ids.Split(" "c))
    End Sub

    <Fact>
    Public Sub HorizontalSplitterStacksItsPanes()
        Dim html As String = New SiteClient().Open("SplitterOrientation/SplitterOrientation.aspx")
        Assert.Matches("id=""RadSplitter1""[^>]*flex-direction:row", html)
        Assert.Matches("id=""RadSplitter2""[^>]*flex-direction:column", html)
    End Sub

End Class
