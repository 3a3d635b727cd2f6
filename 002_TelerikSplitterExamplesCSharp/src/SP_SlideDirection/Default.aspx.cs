/*
 * Code-behind for a page with two splitters, regular panes, split bars, four sliding zones and
 * twelve sliding panes, declared so each control can be reached by name from server code. No
 * method reads or sets any of them, so no slide direction is set in this class. OnInit only
 * attaches the empty Page_Load.
 */
using System;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.SP_SlideDirection
{
    public class DefaultCS : Telerik.QuickStart.XhtmlPage
    {
        /// <summary>
        /// Fields bind to controls by ID, not by the order they are declared in, so their order
        /// here says nothing about the layout.
        /// </summary>
        protected RadSplitBar Radsplitbar3;
        protected RadSlidingPane Pane1;
        protected RadSlidingPane Pane2;
        protected RadSlidingPane Pane3;
        protected RadSlidingZone SlidingZone1;
        protected RadPane LeftPane;
        protected RadSplitBar RadSplitbar1;
        protected RadPane MiddlePane;
        protected RadSplitBar Radsplitbar2;
        protected RadSlidingPane Radslidingpane1;
        protected RadSlidingPane Radslidingpane2;
        protected RadSlidingPane Radslidingpane3;
        protected RadSlidingZone Radslidingzone1;
        protected RadPane EndPane;
        protected RadSplitBar Radsplitbar4;
        protected RadSlidingPane Radslidingpane4;
        protected RadSlidingPane Radslidingpane5;
        protected RadSlidingPane Radslidingpane6;
        protected RadSlidingZone Radslidingzone2;
        protected RadPane Radpane1;
        protected RadPane Radpane2;
        protected RadSlidingPane Radslidingpane7;
        protected RadSlidingPane Radslidingpane8;
        protected RadSlidingPane Radslidingpane9;
        protected RadSlidingZone Radslidingzone3;
        protected RadPane Radpane3;
        protected RadSplitter Radsplitter2;
        protected RadSplitter RadSplitter1;

        private void Page_Load(object sender, System.EventArgs e)
        {
        } 
        
        /// <summary>
        /// Wiring runs inside OnInit, so it happens on every request, postbacks included.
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
