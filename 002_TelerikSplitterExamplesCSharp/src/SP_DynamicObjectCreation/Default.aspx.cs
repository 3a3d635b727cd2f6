using System;
using System.Web.UI.WebControls;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.SP_DynamicObjectCreation
{
    /// <summary>
    /// Code-behind that builds a sliding zone in code and places it inside an existing pane.
    /// </summary>
    public class DefaultCS : Telerik.QuickStart.XhtmlPage
    {
        protected RadPane LeftPane;
        protected RadSplitBar RadSplitbar1;
        protected RadPane RightPane;
        protected RadSplitter RadSplitter1;
        protected RadSplitter splitter1;

        /// <summary>
        /// This runs on every request, postbacks too, because dynamically added controls are not
        /// recreated from view state and must be added again each time.
        /// </summary>
        private void Page_Load(object sender, System.EventArgs e)
        {
            // this is a dynamic sliding zone 
            RadSlidingZone zone = new RadSlidingZone();

            // two panes are added to the zone
            RadSlidingPane pane1 = new RadSlidingPane();
            
			// Tab displays
			pane1.Title = "Pane 1";
			// Give the pane some content
			pane1.Width = System.Web.UI.WebControls.Unit.Pixel(100);
            // The label becomes child content of the sliding pane and shows when that pane slides
            // out.
            Label lbl1 = new Label();
            lbl1.Text = "Content of Pane 1";
            pane1.Controls.Add(lbl1);

            RadSlidingPane pane2 = new RadSlidingPane();

			// Tab displays
			pane2.Title = "Pane 2";
			// Give the pane some content
			pane2.Width = System.Web.UI.WebControls.Unit.Pixel(150);
            Label lbl2 = new Label();
            lbl2.Text = "Content of Pane 2";
            pane2.Controls.Add(lbl2);

            // Add the panes to the zone
            zone.Items.Add(pane1);
            // Zone items keep the order they are added in, so Pane 1's tab comes before Pane 2's.
            zone.Items.Add(pane2);

            //Any RadPane control can contain other components, controls, server controls, or HTML
            this.LeftPane.Controls.Add(zone);

        }
        
        protected override void OnInit(EventArgs e)
        {
            InitializeComponent();
            
            base.OnInit(e);
        }
		
        #region Web Form Designer generated code
        private void InitializeComponent()
        {    

            this.Load += new System.EventHandler(this.Page_Load);

        }
        #endregion
    }
}
