Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>
''' Each page of the running VB site, opened and used over HTTP.
''' </summary>
Public Class PageTests

    ''' <summary>
    ''' Each case opens one page and checks that the listed ids appear in the page in that order.
    ''' The id string is split on single spaces, so an id containing a space cannot be listed.
    ''' </summary>
    <Theory>
    <InlineData("SplitterOrientation/SplitterOrientation.aspx", "form1 RadSplitter1 RadPane1 RadSplitBar1 RadPane2 RadSplitter2 RadPane3 RadSplitBar2 RadPane4")>
    <InlineData("test.aspx", "form1")>
    <InlineData("ClientSideEvents/Default.aspx", "form1 OuterSplitter MainPane NestedSplitter TopPane RadSplitbar2 BottomPane RadSplitbar1 RightPane")>
    <InlineData("FixedLayout/default_FixedLayout.aspx", "form1 Radsplitter5 Radpane9 Radpane10 Radsplitter6 Radpane11 Radsplitter1 Radpane1 Radpane2 Radpane12")>
    <InlineData("InitialSize/default_InitialSize.aspx", "form1 RadSplitter1 RadPane1 Radsplitter2 Radpane4 Radsplitbar3 Radpane5 Radsplitbar4 Radpane6 Radsplitter5 Radpane13 Radsplitbar9 Radpane14 Radsplitbar10 Radpane15 Radsplitter3 Radpane7 Radsplitbar5 Radpane8 Radsplitbar6 Radpane9 RadSplitbar1 RadPane2 Radsplitter4 Radpane10 Radsplitbar7 Radpane11 Radsplitbar8 Radpane12 Radsplitter6 Radpane16 Radsplitbar11 Radpane17 Radsplitbar12 Radpane18 RadSplitbar2 Radpane3 Radsplitter7 Radpane19 Radsplitbar13 Radpane20 Radsplitbar14 Radpane21 Radsplitter8 Radpane22 Radsplitbar15 Radpane23 Radsplitbar16 Radpane24 Radsplitter9 Radpane25 Radsplitbar17 Radpane26 Radsplitbar18 Radpane27")>
    <InlineData("MinMaxPaneSize/default_MinMaxPaneSize.aspx", "form1 RadSplitter1 RadPane1 RadSplitbar1 RadPane2 RadSplitter2 RadPane3 Radsplitbar2 RadPane4")>
    <InlineData("NestedSplitters/default_NestedSplitters.aspx", "form1 RadSplitter1 navigationPane RadSplitbar1 contentPane RadSplitter2 topPane RadSplitbar2 Radpane2 bottomPane Radsplitter3 Radpane1 Radsplitbar3 Radpane3 Radsplitter4 Radpane4 Radsplitbar4 Radpane5")>
    <InlineData("SP_ClickToOpen/SP_ClickToOpen.aspx", "form1 RadSplitter1 LeftPane SlidingZone1 Pane1 Pane2 Pane3 RadSplitbar1 EndPane")>
    <InlineData("SP_ClientSideApi/SP_ClientSideApi.aspx", "form1 RadSplitter1 RadPane1 RadSplitbar1 Radpane2 RadSplitBar2 EndPa LeftPane SlidingZone1 Pane1 Pane2 Pane3 MiddlePane1 ExternalContentPane Radsplitbar3 EndPane")>
    <InlineData("SP_ClientSideEvents/SP_ClientSideEvents.aspx", "form1 RadSplitter1 LeftPane SlidingZone1 Pane1 Pane2 Pane3 MainPane RadSplitter2 TopPane RadSplitbar2 BottomPane RadSplitbar1 RightPane EndPane")>
    <InlineData("SP_EnableResizeDock/SP_EnableResizeDock.aspx", "form1 RadSplitter1 LeftPane SlidingZone1 Pane1 Pane2 Pane3 RadSplitbar1 EndPane")>
    <InlineData("SP_FirstLook/SP_FirstLook.aspx", "Form1 RadSplitter1 LeftPane Radsplitbar1 MiddlePane1 Radsplitter2 Radpane1 Radslidingzone1 RadSlidingPane1 Radslidingpane2 Radslidingpane3 Radslidingpane4 Radslidingpane5 Radslidingpane6 Radslidingpane7 Radslidingpane8 Radsplitbar4 Radpane2 Radslidingzone2 Radslidingpane9 Radslidingpane10 Radslidingpane11 Radslidingpane12 Radsplitbar5 Radpane3 Radsplitbar6 Radpane4 Radslidingzone3 Radslidingpane13 Radslidingpane14 Radslidingpane15 Radslidingpane16 RadSplitBar2 MiddlePane2 Radsplitbar3 EndPane")>
    <InlineData("SP_InitialState/SP_InitialState.aspx", "form1 RadSplitter1 LeftPane SlidingZone1 Pane1 Pane2 Pane3 MainPane RadSplitter2 TopPane RadSplitbar2 BottomPane RadSplitbar1 RightPane EndPane")>
    <InlineData("SP_SlideDirection/SP_SlideDirection.aspx", "form1 RadSplitter1 LeftPane SlidingZone1 Pane1 Pane2 Pane3 RadSplitbar1 MiddlePane Radsplitter2 Radpane1 Radslidingzone2 Radslidingpane4 Radslidingpane5 Radslidingpane6 Radsplitbar3 Radpane2 Radsplitbar4 Radpane3 Radslidingzone3 Radslidingpane7 Radslidingpane8 Radslidingpane9 Radsplitbar2 EndPane Radslidingzone1 Radslidingpane1 Radslidingpane2 Radslidingpane3")>
    <InlineData("SP_TabView/SP_TabView.aspx", "form1 RadSplitter1 LeftPane SlidingZone1 Pane1 Pane2 Pane3 RadSplitbar1 MainPane Radsplitter2 Radpane1 Radslidingzone1 Radslidingpane1 Radslidingpane2 Radslidingpane3 Radsplitbar2 Radpane2")>
    <InlineData("SaveState/default_SaveState.aspx", "form1 Button1 RadSplitter1 RadPane1 RadSplitbar1 Radpane2 Radsplitter2 Radpane3 Radsplitbar2 Radpane4 Radsplitter3 Radpane5 Radsplitbar3 Radpane6 Radsplitter4 Radpane7 Radsplitbar4 Radpane8 Radsplitter5 Radpane9 Radsplitbar5 Radpane10 Radsplitter6 Radpane11 Radsplitbar6 Radpane12 Radsplitter7 Radpane13 Radsplitbar7 Radpane14 Radsplitter8 Radpane15 Radsplitbar8 Radpane16 Button2")>
    Public Sub LayoutPageShowsItsControlsInOrder(page As String, ids As String)
        ' AssertIdsInOrder starts each search at the position where the previous id was found.
        ' Extra ids between listed ones are allowed, but an id found earlier than the one before
        ' it fails the test.
        SiteClient.AssertIdsInOrder(New SiteClient().Open(page), ids.Split(" "c))
    End Sub

    <Fact>
    Public Sub HorizontalSplitterStacksItsPanes()
        ' A single GET is enough, since this test reads both splitters' opening tags from the same
        ' HTML.
        Dim html As String = New SiteClient().Open("SplitterOrientation/SplitterOrientation.aspx")
        ' `[^>]*` keeps the match inside RadSplitter1's own opening tag. The flex-direction must
        ' therefore come from that element's attributes, not from a later element.
        Assert.Matches("id=""RadSplitter1""[^>]*flex-direction:row", html)
        Assert.Matches("id=""RadSplitter2""[^>]*flex-direction:column", html)
    End Sub

    ''' <summary>
    ''' The same client is used for all three requests. Both posts carry the cookie and the hidden
    ''' fields from the page returned by the request before them.
    ''' </summary>
    <Fact>
    Public Sub SaveStateButtonsPostBackToTheSameSplitters()
        Dim site As New SiteClient()
        ' ItemsFrom cuts the HTML at RadSplitter1 and lists every pane and split bar after it,
        ' including those in nested splitters. The comparison therefore covers the whole tree
        ' below that point.
        Dim before As String() = SiteClient.ItemsFrom(site.Open("SaveState/default_SaveState.aspx"), "RadSplitter1")
        ' PostBack sends the button's name as both the field name and its value. This matches the
        ' button text the page renders for these buttons.
        Assert.Equal(before, SiteClient.ItemsFrom(site.PostBack("Button1", "Button1"), "RadSplitter1"))
        Assert.Equal(before, SiteClient.ItemsFrom(site.PostBack("Button2", "Button2"), "RadSplitter1"))
    End Sub

    <Fact>
    Public Sub ServerSideApiButtonsChangeTheSplitter()
        ' Items without an id are named by their span label, else by their kind. "RadSplitBar" is
        ' therefore an id-less bar added by the server, and the long phrases are the labels of new
        ' panes.
        Dim expected As New Dictionary(Of String, String()) From {
            {"AddNewSplitBarAtEnd", {"Pane1", "RadSplitbar1", "Pane2", "Radsplitbar2", "Pane3", "RadSplitBar"}},
            {"AddSplitBarAtStart", {"RadSplitBar", "Pane1", "RadSplitbar1", "Pane2", "Radsplitbar2", "Pane3"}},
            {"AddSplitBarAtPosition", {"Pane1", "RadSplitbar1", "RadSplitBar", "Pane2", "Radsplitbar2", "Pane3"}},
            {"AddNewPaneAtEnd", {"Pane1", "RadSplitbar1", "Pane2", "Radsplitbar2", "Pane3", "New Pane at the end was just added"}},
            {"AddNewPaneAtStart", {"New Pane at START was just added", "Pane1", "RadSplitbar1", "Pane2", "Radsplitbar2", "Pane3"}},
            {"AddPaneAtPosition", {"Pane1", "RadSplitbar1", "New Pane at position 3 was just added", "Pane2", "Radsplitbar2", "Pane3"}},
            {"RemoveFirstPane", {"RadSplitbar1", "Pane2", "Radsplitbar2", "Pane3"}},
            {"RemoveFirstSplitBar", {"Pane1", "Pane2", "Radsplitbar2", "Pane3"}}}
        For Each button As String In expected.Keys
            ' Each button gets a new client, and so a new cookie container and a freshly opened
            ' page. Changes from one button never carry into the next button's expected list.
            Dim site As New SiteClient()
            site.Open("ServerSideApi/default.aspx")
            ' PostBack replays the hidden fields of the page that Open just fetched. The result
            ' shows one server-side change applied to the untouched starting layout.
            Assert.Equal(expected(button), SiteClient.ItemsFrom(site.PostBack(button, button), "RadSplitter1"))
        Next
    End Sub

    <Fact>
    Public Sub SlidingZoneButtonsChangeTheZone()
        ' Only tab labels are compared, in page order. "RemoveFirstPane" leaves one tab, showing
        ' that Pane1 was dropped and Pane2 kept.
        Dim expected As New Dictionary(Of String, String()) From {
            {"AddNewPaneAtEnd", {"Pane1", "Pane2", "New End Pane"}},
            {"AddNewPaneAtStart", {"New Start Pane", "Pane1", "Pane2"}},
            {"AddPaneAtPosition", {"Pane1", "New 2nd Pane", "Pane2"}},
            {"RemoveFirstPane", {"Pane2"}}}
        For Each button As String In expected.Keys
            Dim site As New SiteClient()
            site.Open("SP_ServerSideApi/SP_ServerSideApi.aspx")
            ' Tabs scans the whole response for RadSlidingTab elements, so tabs from any sliding
            ' zone on the page are counted.
            Assert.Equal(expected(button), SiteClient.Tabs(site.PostBack(button, button)))
        Next
    End Sub

    <Fact>
    Public Sub LoadStatePutsSavedPaneSettingsBack()
        Dim site As New SiteClient()
        site.Open("SaveLoadStateOnServer/default_SaveLoadStateOnServer.aspx")
        ' SaveState and LoadState run on the same client. The cookie set during the first post
        ' goes back with the second, so both requests share one session.
        site.PostBack("SaveState", "SaveState")
        Dim html As String = site.PostBack("LoadState", "LoadState")
        ' This is an exact text match on LeftPane's opening tag. The pane must be restored at
        ' width:150px, with the attributes in this order and no other styles.
        Assert.Contains("id=""LeftPane"" class=""RadPane"" style=""width:150px;""", html)
        SiteClient.AssertIdsInOrder(html, {"LeftPane", "MiddlePane1", "MiddlePane2", "EndPane"})
    End Sub

    <Fact>
    Public Sub LoadStateWithNothingSavedLeavesThePanes()
        ' The client has never posted SaveState, so its session holds no saved state when
        ' LoadState runs.
        Dim site As New SiteClient()
        Dim before As String() = SiteClient.ItemsFrom(site.Open("SaveLoadStateOnServer/default_SaveLoadStateOnServer.aspx"), "RadSplitter1")
        Assert.Equal(before, SiteClient.ItemsFrom(site.PostBack("LoadState", "LoadState"), "RadSplitter1"))
    End Sub

    <Fact>
    Public Sub ChosenSkinStylesBothSplitters()
        Dim site As New SiteClient()
        Dim html As String = site.Open("Skinning/SP_Skinning.aspx")
        ' The default skin is checked on first load. The Classic thumbnail image is present before
        ' anything is chosen.
        Assert.Contains("value=""Default"" checked=""checked""", html)
        Assert.Contains("<img src='thumbnails/Classic.gif'", html)
        ' For a radio list, PostBack sends the list's name with the chosen value. This is the same
        ' form field a browser would send.
        html = site.PostBack("RadioButtonList1", "Classic")
        Assert.Contains("value=""Classic"" checked=""checked""", html)
        ' The stylesheet link must come directly before each splitter's div. Both splitters get
        ' the RadSplitter_Classic class, so one choice styles the two of them.
        Assert.Contains("<link rel=""stylesheet"" href=""/Skins/Classic/Splitter.css"" /><div id=""RadSplitter1"" class=""RadSplitter RadSplitter_Classic""", html)
        Assert.Contains("<link rel=""stylesheet"" href=""/Skins/Classic/Splitter.css"" /><div id=""RadSplitter2"" class=""RadSplitter RadSplitter_Classic""", html)
    End Sub

    <Fact>
    Public Sub BuiltSplitterAppearsOnceAfterPostBack()
        Dim site As New SiteClient()
        ' The array initializer runs Open and then PostBack before the loop starts. The post uses
        ' the hidden fields from that first load, and both pages are then checked the same way.
        For Each html As String In {site.Open("DynamicObjectCreation/Default.aspx"), site.PostBack("Button1", "Button1")}
            ' The check is limited to text from SplitterHolder onward. If the holder is missing,
            ' IndexOf returns -1 and Substring throws, which fails the test.
            Dim holder As String = html.Substring(html.IndexOf("id=""SplitterHolder""", StringComparison.Ordinal))
            ' There must be exactly one NestedSplitter2 after the holder. A splitter built again
            ' on postback without clearing the old one would show up as two matches.
            Assert.Single(Regex.Matches(holder, "id=""NestedSplitter2"""))
            ' `[\s\S]*` crosses line breaks. The pattern requires this order: left pane text,
            ' iframe, a column-direction splitter, then top and bottom text.
            Assert.Matches("Content of Left Pane[\s\S]*<iframe src=""http://google.com""[\s\S]*flex-direction:column[\s\S]*Nested Splitter Top Text[\s\S]*Nested Splitter Bottom Text", holder)
        Next
    End Sub

    <Fact>
    Public Sub BuiltSlidingZoneFillsTheLeftPane()
        Dim html As String = New SiteClient().Open("SP_DynamicObjectCreation/SP_DynamicObjectCreation.aspx")
        ' The search starts at LeftPane, so tabs and content before it are ignored.
        Dim leftPane As String = html.Substring(html.IndexOf("id=""LeftPane""", StringComparison.Ordinal))
        ' The slice is cut at RadSplitbar1 so that tabs from any later sliding zone are not
        ' counted. If that bar is missing, IndexOf gives -1 and Substring throws.
        leftPane = leftPane.Substring(0, leftPane.IndexOf("id=""RadSplitbar1""", StringComparison.Ordinal))
        Assert.Equal({"Pane 1", "Pane 2"}, SiteClient.Tabs(leftPane))
        Assert.Matches("Content of Pane 1[\s\S]*Content of Pane 2", leftPane)
    End Sub

    <Fact>
    Public Sub NewsGridListsEveryNewsRowInOrder()
        Dim html As String = New SiteClient().Open("Default/default.aspx")
        ' Only rows after NewsGrid are read. Each row needs a numeric first cell, a middle cell
        ' containing the year the pattern names, and a headline. A row is reduced to its number
        ' and headline, for example "1 The splitter...".
        Dim rows As String() = Regex.Matches(html.Substring(html.IndexOf("id=""NewsGrid""", StringComparison.Ordinal)), "<tr>\s*<td>(\d+)</td><td>[^<]*2026[^<]*</td><td>([^<]*)</td>").
            Select(Function(m) m.Groups(1).Value & " " & m.Groups(2).Value).ToArray()
        ' The comparison is ordered and exact. A missing, extra or reordered news row fails the
        ' test.
        Assert.Equal({"1 The splitter examples now run on Mono behind nginx.",
                      "2 Sliding zones show one tab per sliding pane.",
                      "3 Skins are picked from the folders under the skins path."}, rows)
    End Sub

End Class
