/*
 * Code-behind for a page with one splitter, a sliding zone, three sliding panes and two regular
 * panes; no method here sets any of them, and the code only wires an empty Page_Load.
 */
using System;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.SP_EnableResizeDock
{
    public class DefaultCS : Telerik.QuickStart.XhtmlPage
    {
        protected RadSlidingPane Pane1;
        protected RadSlidingPane Pane2;
        protected RadSlidingPane Pane3;
        protected RadSlidingZone SlidingZone1;
        protected RadPane LeftPane;
        protected RadSplitBar RadSplitbar1;
        protected RadPane EndPane;
        protected RadSplitter RadSplitter1;

        private void Page_Load(object sender, System.EventArgs e)
        {
        } 

        /// <summary>
        /// Handler wiring happens here on every request.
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
