// Stand-in for the control library's sliding zone (see README.md): one tab per sliding pane,
// each pane's content shown below the tabs, with no client script.
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.WebControls
{
    [ParseChildren(false)]
    public class RadSlidingZone : WebControl
    {
        public RadSlidingZone() : base(HtmlTextWriterTag.Div)
        {
        }

        public ItemCollection<RadSlidingPane> Items
        {
            get { return new ItemCollection<RadSlidingPane>(Controls); }
        }

        protected override void AddParsedSubObject(object obj)
        {
            if (obj is RadSlidingPane)
                Controls.Add((Control)obj);
        }

        protected override void AddAttributesToRender(HtmlTextWriter writer)
        {
            base.AddAttributesToRender(writer);
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadSlidingZone");
        }

        protected override void RenderContents(HtmlTextWriter writer)
        {
            // Every pane's content is written out and stays visible, unlike the library's sliding
            // zone, where a pane slides out only when its tab is hovered or clicked.
            foreach (RadSlidingPane pane in Controls)
            {
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadSlidingTab");
                writer.RenderBeginTag(HtmlTextWriterTag.Span);
                writer.WriteEncodedText(pane.Title ?? "");
                writer.RenderEndTag();
            }
            base.RenderContents(writer);
        }
    }

    [ParseChildren(false)]
    public class RadSlidingPane : WebControl
    {
        public RadSlidingPane() : base(HtmlTextWriterTag.Div)
        {
        }

        public string Title { get; set; }

        protected override void AddAttributesToRender(HtmlTextWriter writer)
        {
            base.AddAttributesToRender(writer);
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadSlidingPane");
        }
    }
}
