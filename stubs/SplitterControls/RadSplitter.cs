// Stand-in for the control library's splitter (see README.md): it keeps its panes and split
// bars in order and renders them side by side or stacked, with no client script.
using System.Collections;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.WebControls
{
    public enum RadSplitterOrientation
    {
        Vertical,
        Horizontal
    }

    [ParseChildren(false)]
    public class RadSplitter : WebControl
    {
        public RadSplitter() : base(HtmlTextWriterTag.Div)
        {
        }

        public ItemCollection<RadSplitterItem> Items
        {
            get { return new ItemCollection<RadSplitterItem>(Controls); }
        }

        public RadSplitterOrientation Orientation { get; set; }

        public string Skin
        {
            get { return (string)ViewState["Skin"] ?? "Default"; }
            set { ViewState["Skin"] = value; }
        }

        public string SkinsPath
        {
            get { return (string)ViewState["SkinsPath"] ?? "~/Skins"; }
            set { ViewState["SkinsPath"] = value; }
        }

        public ArrayList GetPanes()
        {
            return ItemsOf(typeof(RadPane));
        }

        public ArrayList GetSplitBars()
        {
            return ItemsOf(typeof(RadSplitBar));
        }

        private ArrayList ItemsOf(System.Type kind)
        {
            ArrayList found = new ArrayList();
            foreach (Control item in Controls)
                if (kind.IsInstanceOfType(item))
                    found.Add(item);
            return found;
        }

        // Panes and split bars written inside the splitter's tag become its items; the white
        // space between them is dropped.
        protected override void AddParsedSubObject(object obj)
        {
            if (obj is RadSplitterItem)
                Controls.Add((Control)obj);
        }

        protected override void AddAttributesToRender(HtmlTextWriter writer)
        {
            base.AddAttributesToRender(writer);
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadSplitter RadSplitter_" + Skin);
            // Here the layout comes only from CSS flex, so split bars cannot be dragged to resize
            // panes, unlike the library's splitter, which resizes its panes through client script.
            writer.AddStyleAttribute("display", "flex");
            writer.AddStyleAttribute("flex-direction", Orientation == RadSplitterOrientation.Horizontal ? "column" : "row");
        }

        protected override void Render(HtmlTextWriter writer)
        {
            writer.AddAttribute(HtmlTextWriterAttribute.Rel, "stylesheet");
            writer.AddAttribute(HtmlTextWriterAttribute.Href, ResolveUrl(SkinsPath + "/" + Skin + "/Splitter.css"));
            writer.RenderBeginTag(HtmlTextWriterTag.Link);
            writer.RenderEndTag();
            base.Render(writer);
        }
    }
}
