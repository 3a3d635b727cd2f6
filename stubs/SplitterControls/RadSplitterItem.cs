// Stand-in for the control library's panes and split bars (see README.md).
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.WebControls
{
    public enum RadSplitBarCollapseMode
    {
        Forward,
        Backward,
        Both
    }

    public enum RadSplitterPaneScrolling
    {
        Both
    }

    [ParseChildren(false)]
    public abstract class RadSplitterItem : WebControl
    {
        protected RadSplitterItem() : base(HtmlTextWriterTag.Div)
        {
        }

        // The item's place in its splitter's Items, where panes and split bars stand together.
        public int Index
        {
            get { return Parent.Controls.IndexOf(this); }
        }
    }

    public class RadPane : RadSplitterItem
    {
        public int MinWidth { get; set; }
        public int MinHeight { get; set; }
        public int MaxWidth { get; set; }
        public int MaxHeight { get; set; }
        public bool InitiallyCollapsed { get; set; }
        public bool Locked { get; set; }
        public string ContentUrl { get; set; }
        public RadSplitterPaneScrolling Scrolling { get; set; }

        protected override void AddAttributesToRender(HtmlTextWriter writer)
        {
            base.AddAttributesToRender(writer);
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadPane");
        }

        // A pane with a ContentUrl shows that page in a frame instead of its child controls.
        protected override void RenderContents(HtmlTextWriter writer)
        {
            if (string.IsNullOrEmpty(ContentUrl))
            {
                base.RenderContents(writer);
                return;
            }
            writer.AddAttribute(HtmlTextWriterAttribute.Src, ContentUrl);
            writer.RenderBeginTag(HtmlTextWriterTag.Iframe);
            writer.RenderEndTag();
        }
    }

    public class RadSplitBar : RadSplitterItem
    {
        public RadSplitBarCollapseMode CollapseMode { get; set; }

        protected override void AddAttributesToRender(HtmlTextWriter writer)
        {
            base.AddAttributesToRender(writer);
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadSplitBar");
        }
    }
}
