/*
 * Code-behind for a layout with two splitters, regular panes, split bars, four sliding zones and
 * sixteen sliding panes. The class keeps a typed field per control, giving server code access to
 * each one by name, but none of its methods touch them. The only work is OnInit attaching an empty
 * Page_Load.
 */
using System;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.HtmlControls;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.SP_FirstLook
{
    public class DefaultCS : Telerik.QuickStart.XhtmlPage
    {
        /// <summary>
        /// Sliding panes and zones are declared as separate fields. Which zone holds which pane is
        /// not set here.
        /// </summary>
        protected RadSlidingPane RadSlidingPane1;
        protected RadSlidingPane Radslidingpane2;
        protected RadSlidingZone SlidingZone1;
        protected RadPane LeftPane;
        protected RadSplitBar Radsplitbar1;
        protected RadPane MiddlePane1;
        protected RadSplitBar RadSplitBar2;
        protected RadPane MiddlePane2;
        protected RadSplitBar Radsplitbar3;
        protected RadPane EndPane;
        protected RadSlidingPane Radslidingpane3;
        protected RadSlidingPane Radslidingpane4;
        protected RadSlidingPane Radslidingpane5;
        protected RadSlidingPane Radslidingpane6;
        protected RadSlidingPane Radslidingpane7;
        protected RadSlidingPane Radslidingpane8;
        protected RadSlidingZone Radslidingzone1;
        protected RadSlidingPane Radslidingpane9;
        protected RadSlidingPane Radslidingpane10;
        protected RadSlidingPane Radslidingpane11;
        protected RadSlidingPane Radslidingpane12;
        protected RadSlidingZone Radslidingzone2;
        protected RadPane Radpane1;
        protected RadSplitBar Radsplitbar4;
        protected RadPane Radpane2;
        protected RadSplitBar Radsplitbar5;
        protected RadPane Radpane3;
        protected RadSplitBar Radsplitbar6;
        protected RadSlidingPane Radslidingpane13;
        protected RadSlidingPane Radslidingpane14;
        protected RadSlidingPane Radslidingpane15;
        protected RadSlidingPane Radslidingpane16;
        protected RadSlidingZone Radslidingzone3;
        protected RadPane Radpane4;
        protected RadSplitter Radsplitter2;
        protected HtmlForm Form1;
        protected HtmlForm Form2;
        protected HtmlForm Form3;
        protected RadSplitter RadSplitter1;

        private void Page_Load(object sender, System.EventArgs e)
        {
        } 
        
        protected override void OnInit(EventArgs e)
        {
            // InitializeComponent runs before base.OnInit, so the Load handler is in place before
            // any Init-phase code of the base class executes.
            InitializeComponent();
            base.OnInit(e);
        }
		
        #region Web Form Designer generated code
        /// <summary>
        /// Only Load is wired; no control events are handled on this page.
        /// </summary>
        private void InitializeComponent()
        {    

            this.Load += new System.EventHandler(this.Page_Load);

        }
        #endregion
    }
}
