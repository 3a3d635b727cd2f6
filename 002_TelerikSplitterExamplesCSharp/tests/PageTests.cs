/*
 * Checks pages of the running site by fetching them over HTTP through SiteClient and matching the
 * returned HTML text with substring searches and regular expressions. Each test makes its own
 * SiteClient, or one per button, so the cookie and the last page's hidden fields belong only to
 * that test. Open must come before PostBack, because PostBack posts to the last opened path the
 * hidden fields of the last response. Layout tests check that element ids appear in order, and
 * postback tests compare the pane, split bar or tab lists that SiteClient extracts from the HTML.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text.RegularExpressions;
using Xunit;

namespace Telerik.SplitterExamplesCSharp.Tests
{
    /// <summary>
    /// Each page of the running C# site, opened and used over HTTP.
    /// </summary>
    public class PageTests
    {
        /// <summary>
        /// Each row gives a page path and its ids in document order; AssertIdsInOrder searches each
        /// id from where the previous one was found, so other elements may sit between them, but
        /// two ids in swapped order fail, and case counts ("RadSplitbar1" is not "RadSplitBar1").
        /// </summary>
        [Theory]
        [InlineData("SplitterOrientation/Default.aspx", "form1 RadSplitter1 RadPane1 RadSplitBar1 RadPane2 RadSplitter2 RadPane3 RadSplitBar2 RadPane4")]
        [InlineData("ClientSideApi/DefaultCS.aspx", "form1 RadSplitter1 RadPane1 RadSplitbar1 Radpane2 RadSplitBar2 EndPa")]
        [InlineData("ClientSideEvents/DefaultCS.aspx", "form1 OuterSplitter MainPane NestedSplitter TopPane RadSplitbar2 BottomPane RadSplitbar1 RightPane")]
        [InlineData("FixedLayout/DefaultCS.aspx", "form1 Radsplitter5 Radpane9 Radpane10 Radsplitter6 Radpane11 Radsplitter1 Radpane1 Radpane2 Radpane12")]
        [InlineData("InitialSize/DefaultCS.aspx", "form1 RadSplitter1 RadPane1 Radsplitter2 Radpane4 Radsplitbar3 Radpane5 Radsplitbar4 Radpane6 Radsplitter5 Radpane13 Radsplitbar9 Radpane14 Radsplitbar10 Radpane15 Radsplitter3 Radpane7 Radsplitbar5 Radpane8 Radsplitbar6 Radpane9 RadSplitbar1 RadPane2 Radsplitter4 Radpane10 Radsplitbar7 Radpane11 Radsplitbar8 Radpane12 Radsplitter6 Radpane16 Radsplitbar11 Radpane17 Radsplitbar12 Radpane18 RadSplitbar2 Radpane3 Radsplitter7 Radpane19 Radsplitbar13 Radpane20 Radsplitbar14 Radpane21 Radsplitter8 Radpane22 Radsplitbar15 Radpane23 Radsplitbar16 Radpane24 Radsplitter9 Radpane25 Radsplitbar17 Radpane26 Radsplitbar18 Radpane27")]
        [InlineData("MinMaxPaneSize/DefaultCS.aspx", "form1 RadSplitter1 RadPane1 RadSplitbar1 RadPane2 RadSplitter2 RadPane3 Radsplitbar2 RadPane4")]
        [InlineData("NestedSplitters/DefaultCS.aspx", "form1 RadSplitter1 navigationPane RadSplitbar1 contentPane RadSplitter2 topPane RadSplitbar2 Radpane2 bottomPane Radsplitter3 Radpane1 Radsplitbar3 Radpane3 Radsplitter4 Radpane4 Radsplitbar4 Radpane5")]
        [InlineData("Scrollbars/DefaultCS.aspx", "form1 RadSplitter1 RadPane1_1 RadSplitbar1_1 RadPane1_2 RadSplitter2 RadPane2_1 RadSplitbar2_1 RadPane2_2 RadSplitter3 RadPane3_1 RadSplitbar3_1 RadPane3_2 RadSplitter4 RadPane4_1 RadSplitbar4_1 RadPane4_2 Radsplitter5 Radpane5_1 Radsplitbar5_1 Radpane5_2 Radsplitter6 Radpane6_1 Radsplitbar6_1 Radpane6_2")]
        [InlineData("SP_ClickToOpen/Default.aspx", "form1 RadSplitter1 LeftPane SlidingZone1 Pane1 Pane2 Pane3 RadSplitbar1 EndPane")]
        [InlineData("SP_ClientSideApi/Default.aspx", "form1 RadSplitter1 RadPane1 RadSplitbar1 Radpane2 RadSplitBar2 EndPa LeftPane SlidingZone1 Pane1 Pane2 Pane3 MiddlePane1 ExternalContentPane Radsplitbar3 EndPane")]
        [InlineData("SP_ClientSideEvents/Default.aspx", "form1 RadSplitter1 LeftPane SlidingZone1 Pane1 Pane2 Pane3 MainPane RadSplitter2 TopPane RadSplitbar2 BottomPane RadSplitbar1 RightPane EndPane")]
        [InlineData("SP_EnableResizeDock/Default.aspx", "form1 RadSplitter1 LeftPane SlidingZone1 Pane1 Pane2 Pane3 RadSplitbar1 EndPane")]
        [InlineData("SP_FirstLook/Default.aspx", "Form1 RadSplitter1 LeftPane SlidingZone1 RadSlidingPane1 Radslidingpane2 Radsplitbar1 MiddlePane1 Radsplitter2 Radpane1 Radslidingzone1 Radslidingpane3 Radslidingpane4 Radslidingpane5 Radslidingpane6 Radslidingpane7 Radslidingpane8 Radsplitbar4 Radpane2 Radslidingzone2 Radslidingpane9 Radslidingpane10 Radslidingpane11 Radslidingpane12 Radsplitbar5 Radpane3 Radsplitbar6 Radpane4 Radslidingzone3 Radslidingpane13 Radslidingpane14 Radslidingpane15 Radslidingpane16 RadSplitBar2 MiddlePane2 Radsplitbar3 EndPane")]
        [InlineData("SP_InitialState/Default.aspx", "form1 RadSplitter1 LeftPane SlidingZone1 Pane1 Pane2 Pane3 MainPane RadSplitter2 TopPane RadSplitbar2 BottomPane RadSplitbar1 RightPane EndPane")]
        [InlineData("SP_SlideDirection/Default.aspx", "form1 RadSplitter1 LeftPane SlidingZone1 Pane1 Pane2 Pane3 RadSplitbar1 MiddlePane Radsplitter2 Radpane1 Radslidingzone2 Radslidingpane4 Radslidingpane5 Radslidingpane6 Radsplitbar3 Radpane2 Radsplitbar4 Radpane3 Radslidingzone3 Radslidingpane7 Radslidingpane8 Radslidingpane9 Radsplitbar2 EndPane Radslidingzone1 Radslidingpane1 Radslidingpane2 Radslidingpane3")]
        [InlineData("SP_TabView/Default.aspx", "form1 RadSplitter1 LeftPane SlidingZone1 Pane1 Pane2 Pane3 RadSplitbar1 MainPane Radsplitter2 Radpane1 Radslidingzone1 Radslidingpane1 Radslidingpane2 Radslidingpane3 Radsplitbar2 Radpane2")]
        [InlineData("SaveState/DefaultCS.aspx", "form1 Button1 RadSplitter1 RadPane1 RadSplitbar1 Radpane2 Radsplitter2 Radpane3 Radsplitbar2 Radpane4 Radsplitter3 Radpane5 Radsplitbar3 Radpane6 Radsplitter4 Radpane7 Radsplitbar4 Radpane8 Radsplitter5 Radpane9 Radsplitbar5 Radpane10 Radsplitter6 Radpane11 Radsplitbar6 Radpane12 Radsplitter7 Radpane13 Radsplitbar7 Radpane14 Radsplitter8 Radpane15 Radsplitbar8 Radpane16 Button2")]
        public void LayoutPageShowsItsControlsInOrder(string page, string ids)
        {
            // Split(' ') turns the row's single-space separated string into the id list.
            SiteClient.AssertIdsInOrder(new SiteClient().Open(page), ids.Split(' '));
        }

        [Fact]
        public void HorizontalSplitterStacksItsPanes()
        {
            string html = new SiteClient().Open("SplitterOrientation/Default.aspx");
            // [^>]* keeps the match inside the element's opening tag, so the flex-direction must
            // be on that splitter itself and not on a later element; row means panes side by side
            // and column means stacked.
            Assert.Matches("id=\"RadSplitter1\"[^>]*flex-direction:row", html);
            Assert.Matches("id=\"RadSplitter2\"[^>]*flex-direction:column", html);
        }

        [Fact]
        public void SaveStateButtonsPostBackToTheSameSplitters()
        {
            // One client is shared so each PostBack sends the cookie and hidden fields of the page
            // it follows.
            var site = new SiteClient();
            // ItemsFrom lists every pane and split bar from RadSplitter1 to the end of the page,
            // so items of later splitters on the page are compared too.
            string[] before = SiteClient.ItemsFrom(site.Open("SaveState/DefaultCS.aspx"), "RadSplitter1");
            // Posting a button's name as both field name and value imitates a click; Button2 is
            // posted from Button1's response, so its hidden fields come from that page.
            Assert.Equal(before, SiteClient.ItemsFrom(site.PostBack("Button1", "Button1"), "RadSplitter1"));
            Assert.Equal(before, SiteClient.ItemsFrom(site.PostBack("Button2", "Button2"), "RadSplitter1"));
        }

        [Fact]
        public void ServerSideApiButtonsChangeTheSplitter()
        {
            // Keys are button names and values the expected items after one click, each named by
            // id, else by its span text, else by its kind; a split bar added with no id therefore
            // shows as "RadSplitBar".
            var expected = new Dictionary<string, string[]>
            {
                { "AddNewSplitBarAtEnd", new[] { "Pane1", "RadSplitbar1", "Pane2", "Radsplitbar2", "Pane3", "RadSplitBar" } },
                { "AddSplitBarAtStart", new[] { "RadSplitBar", "Pane1", "RadSplitbar1", "Pane2", "Radsplitbar2", "Pane3" } },
                { "AddSplitBarAtPosition", new[] { "Pane1", "RadSplitbar1", "RadSplitBar", "Pane2", "Radsplitbar2", "Pane3" } },
                { "AddNewPaneAtEnd", new[] { "Pane1", "RadSplitbar1", "Pane2", "Radsplitbar2", "Pane3", "New Pane at the end was just added" } },
                { "AddNewPaneAtStart", new[] { "New Pane at START was just added", "Pane1", "RadSplitbar1", "Pane2", "Radsplitbar2", "Pane3" } },
                { "AddPaneAtPosition", new[] { "Pane1", "RadSplitbar1", "New Pane at position 3 was just added", "Pane2", "Radsplitbar2", "Pane3" } },
                { "RemoveFirstPane", new[] { "RadSplitbar1", "Pane2", "Radsplitbar2", "Pane3" } },
                { "RemoveFirstSplitBar", new[] { "Pane1", "Pane2", "Radsplitbar2", "Pane3" } },
            };
            foreach (var button in expected)
            {
                // A fresh client per button makes each click start from the page as first served,
                // so changes from one button don't carry into the next.
                var site = new SiteClient();
                site.Open("ServerSideApi/Default.aspx");
                Assert.Equal(button.Value, SiteClient.ItemsFrom(site.PostBack(button.Key, button.Key), "RadSplitter1"));
            }
        }

        [Fact]
        public void SlidingZoneButtonsChangeTheZone()
        {
            // Tabs reads every RadSlidingTab span on the page, so these lists must hold all tab
            // titles there, in order.
            var expected = new Dictionary<string, string[]>
            {
                { "AddNewPaneAtEnd", new[] { "Pane1", "Pane2", "New End Pane" } },
                { "AddNewPaneAtStart", new[] { "New Start Pane", "Pane1", "Pane2" } },
                { "AddPaneAtPosition", new[] { "Pane1", "New 2nd Pane", "Pane2" } },
                { "RemoveFirstPane", new[] { "Pane2" } },
            };
            foreach (var button in expected)
            {
                // As above, a new client per button keeps each click independent of the others.
                var site = new SiteClient();
                site.Open("SP_ServerSideApi/Default.aspx");
                Assert.Equal(button.Value, SiteClient.Tabs(site.PostBack(button.Key, button.Key)));
            }
        }

        [Fact]
        public void LoadStatePutsSavedPaneSettingsBack()
        {
            var site = new SiteClient();
            site.Open("SaveLoadStateOnServer/DefaultCS.aspx");
            // SaveState must be posted first, through the same client, so LoadState has a saved
            // state to put back.
            site.PostBack("SaveState", "SaveState");
            string html = site.PostBack("LoadState", "LoadState");
            // This is an exact string match, so attribute order, quoting and the style text must
            // be rendered exactly like this.
            Assert.Contains("id=\"LeftPane\" class=\"RadPane\" style=\"width:150px;\"", html);
            SiteClient.AssertIdsInOrder(html, new[] { "LeftPane", "MiddlePane1", "MiddlePane2", "EndPane" });
        }

        [Fact]
        public void LoadStateWithNothingSavedLeavesThePanes()
        {
            var site = new SiteClient();
            // A new client that never posted SaveState: LoadState must leave the items as they
            // were first served.
            string[] before = SiteClient.ItemsFrom(site.Open("SaveLoadStateOnServer/DefaultCS.aspx"), "RadSplitter1");
            Assert.Equal(before, SiteClient.ItemsFrom(site.PostBack("LoadState", "LoadState"), "RadSplitter1"));
        }

        [Fact]
        public void ChosenSkinStylesBothSplitters()
        {
            var site = new SiteClient();
            string html = site.Open("Skinning/Default.aspx");
            // On first load the Default option is checked and the Classic thumbnail is present.
            Assert.Contains("value=\"Default\" checked=\"checked\"", html);
            Assert.Contains("<img src='thumbnails/Classic.gif'", html);
            // A list posts its own name with the chosen value, here Classic.
            html = site.PostBack("RadioButtonList1", "Classic");
            Assert.Contains("value=\"Classic\" checked=\"checked\"", html);
            // The skin's stylesheet link must come directly before each splitter div, with the
            // skin name in both the href folder and the class suffix.
            Assert.Contains("<link rel=\"stylesheet\" href=\"/Skins/Classic/Splitter.css\" /><div id=\"RadSplitter1\" class=\"RadSplitter RadSplitter_Classic\"", html);
            Assert.Contains("<link rel=\"stylesheet\" href=\"/Skins/Classic/Splitter.css\" /><div id=\"RadSplitter2\" class=\"RadSplitter RadSplitter_Classic\"", html);
        }

        [Fact]
        public void BuiltSplitterAppearsOnceAfterPostBack()
        {
            var site = new SiteClient();
            // Array elements are evaluated left to right, so the page is opened first and then
            // posted back, and the checks run on both responses.
            foreach (string html in new[] { site.Open("DynamicObjectCreation/DefaultCS.aspx"), site.PostBack("Button1", "Button1") })
            {
                // Only the markup from SplitterHolder onward is checked; if the id is missing,
                // IndexOf gives -1 and Substring throws, which fails the test.
                string holder = html.Substring(html.IndexOf("id=\"SplitterHolder\"", StringComparison.Ordinal));
                // Exactly one NestedSplitter2 shows that the postback did not build the splitter a
                // second time.
                Assert.Single(Regex.Matches(holder, "id=\"NestedSplitter2\""));
                // [\s\S]* also matches line breaks, so this fixes only the order of the contents:
                // left pane text, frame, stacked nested splitter, top text, then bottom text.
                Assert.Matches("Content of Left Pane[\\s\\S]*<iframe src=\"http://google.com\"[\\s\\S]*flex-direction:column[\\s\\S]*Nested Splitter Top Text[\\s\\S]*Nested Splitter Bottom Text", holder);
            }
        }

        [Fact]
        public void BuiltSlidingZoneFillsTheLeftPane()
        {
            string html = new SiteClient().Open("SP_DynamicObjectCreation/Default.aspx");
            // The slice runs from LeftPane up to RadSplitbar1, so tabs of other zones on the page
            // are not counted.
            string leftPane = html.Substring(html.IndexOf("id=\"LeftPane\"", StringComparison.Ordinal));
            leftPane = leftPane.Substring(0, leftPane.IndexOf("id=\"RadSplitbar1\"", StringComparison.Ordinal));
            Assert.Equal(new[] { "Pane 1", "Pane 2" }, SiteClient.Tabs(leftPane));
            Assert.Matches("Content of Pane 1[\\s\\S]*Content of Pane 2", leftPane);
        }

        [Fact]
        public void NewsGridListsEveryNewsRowInOrder()
        {
            string html = new SiteClient().Open("Default/DefaultCS.aspx");
            // Only rows from NewsGrid on whose first cell is digits and whose second cell contains
            // 2026 are taken; each becomes the number, a space and the third cell, e.g. "1 The
            // splitter…".
            string[] rows = Regex.Matches(html.Substring(html.IndexOf("id=\"NewsGrid\"", StringComparison.Ordinal)), "<tr>\\s*<td>(\\d+)</td><td>[^<]*2026[^<]*</td><td>([^<]*)</td>")
                .Select(m => m.Groups[1].Value + " " + m.Groups[2].Value).ToArray();
            // Assert.Equal on arrays also checks count and order, so a missing, extra or reordered
            // row fails.
            Assert.Equal(new[]
            {
                "1 The splitter examples now run on Mono behind nginx.",
                "2 Sliding zones show one tab per sliding pane.",
                "3 Skins are picked from the folders under the skins path.",
            }, rows);
        }
    }
}
