/*
 * Code-behind declaring fields for two splitters, RadSplitter1 and RadSplitter2, with their panes,
 * split bars, a sliding zone and three sliding panes; no handler reads or changes them, and OnInit
 * only wires the empty Page_Load.
 */
using System;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.SP_ClientSideEvents
{
    public class DefaultCS : Telerik.QuickStart.XhtmlPage
    {
        protected RadPane TopPane;
        protected RadSplitBar RadSplitbar2;
        protected RadPane BottomPane;
        protected RadSplitter RadSplitter2;
        protected RadPane MainPane;
        protected RadSplitBar RadSplitbar1;
        protected RadPane RightPane;
        protected RadSlidingPane Pane1;
        protected RadSlidingPane Pane2;
        protected RadSlidingPane Pane3;
        protected RadSlidingZone SlidingZone1;
        protected RadPane LeftPane;
        protected RadPane EndPane;
        protected RadSplitter RadSplitter1;

        private void Page_Load(object sender, System.EventArgs e)
        {
        } 
        
        /// <summary>
        /// Calls InitializeComponent first, so Page_Load is attached while the page is still
        /// initialising, well before the Load phase.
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
