/*
 * Code-behind for a page with two splitters, their panes and split bars, a sliding zone and three
 * sliding panes; no method here changes any control, so none of the initial sizes or states are
 * set in this class.
 */
using System;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.SP_InitialState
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
        /// Wires the handler before delegating to the base page.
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
