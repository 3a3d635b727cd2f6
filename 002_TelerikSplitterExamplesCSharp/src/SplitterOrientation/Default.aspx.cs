/*
 * Page class with no control fields. OnInit attaches an empty Page_Load, so this class adds no
 * server-side logic of its own.
 */
using System;

namespace Telerik.SplitterExamplesCSharp.SplitterOrientation
{
    public class DefaultCS : Telerik.QuickStart.XhtmlPage
    {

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
