using Xunit;

namespace Telerik.SplitterExamplesCSharp.Tests
{
    /// <summary>
    /// Each page of the running C# site, opened and used over HTTP.
    /// </summary>
    public class PageTests
    {
        [Theory]
        [InlineData("SplitterOrientation/Default.aspx", "form1 RadSplitter1 RadPane1 RadSplitBar1 RadPane2 RadSplitter2 RadPane3 RadSplitBar2 RadPane4")]
        public void LayoutPageShowsItsControlsInOrder(string page, string ids)
        {
            SiteClient.AssertIdsInOrder(new SiteClient().Open(page), ids.Split(' '));
        }

        [Fact]
        public void HorizontalSplitterStacksItsPanes()
        {
            string html = new SiteClient().Open("SplitterOrientation/Default.aspx");
            Assert.Matches("id=\"RadSplitter1\"[^>]*flex-direction:row", html);
            Assert.Matches("id=\"RadSplitter2\"[^>]*flex-direction:column", html);
        }
    }
}
