using System;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.SP_TabView
{
    /// <summary>
    /// Page class with fields for two splitters, two sliding zones, six sliding panes and their
    /// regular panes and split bars. Page_Load is empty, so the page's arrangement is not built in
    /// code here.
    /// </summary>
    public class DefaultCS : Telerik.QuickStart.XhtmlPage
    {
        protected RadSlidingPane Pane1;
        protected RadSlidingPane Pane2;
        protected RadSlidingPane Pane3;
        protected RadSlidingZone SlidingZone1;
        protected RadPane LeftPane;
        protected RadSplitBar RadSplitbar1;
        protected RadPane MainPane;
        protected RadSplitter RadSplitter1;
        /// <summary>
        /// Radslidingpane1 to 3 are separate controls from Pane1 to 3; each field binds to the
        /// control whose ID matches its name.
        /// </summary>
        protected RadSlidingPane Radslidingpane1;
        protected RadSlidingPane Radslidingpane2;
        protected RadSlidingPane Radslidingpane3;
        protected RadSlidingZone Radslidingzone1;
        protected RadPane Radpane1;
        protected RadSplitBar Radsplitbar2;
        protected RadPane Radpane2;
        protected RadSplitter Radsplitter2;

        private void Page_Load(object sender, System.EventArgs e)
        {          
        } 
        
        /// <summary>
        /// InitializeComponent runs before base.OnInit, so Page_Load is subscribed during
        /// initialisation.
        /// </summary>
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
