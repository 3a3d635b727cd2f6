/*
 * Code-behind that holds typed references to a splitter's panes, split bars and sliding panes
 * without acting on them; OnInit only wires the empty Page_Load, so no server code here sets up
 * the controls.
 */
using System;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.SP_ClientSideApi
{
    public class DefaultCS : Telerik.QuickStart.XhtmlPage
    {
        /// <summary>
        /// Each field is filled by matching its name to a control ID, so renaming a field or an ID
        /// alone leaves that field null.
        /// </summary>
        protected RadPane RadPane1;
        protected RadSplitBar RadSplitbar1;
        protected RadPane Radpane2;
        protected RadSplitBar RadSplitBar2;
        protected RadPane EndPa;
        protected RadPane LeftPane;
        protected RadPane MiddlePane1;
        protected RadPane ExternalContentPane;
        protected RadSplitBar Radsplitbar3;
        protected RadPane EndPane;
        protected RadSlidingZone SlidingZone1;
        protected RadSlidingPane Pane1;
        protected RadSlidingPane Pane2;
        protected RadSlidingPane Pane3;
        protected RadSplitter RadSplitter1;

        private void Page_Load(object sender, System.EventArgs e)
        {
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
