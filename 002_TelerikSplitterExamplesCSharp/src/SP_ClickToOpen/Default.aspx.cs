/*
 * Code-behind for a splitter page built in markup: the protected fields receive the controls whose
 * IDs match their names, OnInit wires the empty Page_Load, and no server code here changes panes
 * or zones.
 */
using System;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.SP_ClickToOpen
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
        
        protected override void OnInit(EventArgs e)
        {
            // Hooks Page_Load before base initialisation runs.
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
