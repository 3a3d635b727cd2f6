/*
 * Code-behind for a page with two splitters, each declared with two panes and one split bar
 * between them. No server logic runs, because Page_Load is empty.
 */
using System;

namespace Telerik.SplitterExamplesCSharp.MinMaxPaneSize
{
	public class DefaultCS : Telerik.QuickStart.XhtmlPage
	{

		protected Telerik.WebControls.RadPane RadPane1;
		protected Telerik.WebControls.RadSplitBar RadSplitbar1;
		protected Telerik.WebControls.RadPane RadPane2;
		protected Telerik.WebControls.RadSplitter RadSplitter1;
		protected Telerik.WebControls.RadPane RadPane3;
		protected Telerik.WebControls.RadSplitBar Radsplitbar2;
		protected Telerik.WebControls.RadPane RadPane4;
		protected Telerik.WebControls.RadSplitter RadSplitter2;

		private void Page_Load (object sender, System.EventArgs e)
		{
		}

		/// <summary>
		/// The Load handler is attached before base.OnInit, so it is in place when Load is raised.
		/// </summary>
		override protected void OnInit (EventArgs e) 
		{
			InitializeComponent ();
			base.OnInit (e);
		}
		
		private void InitializeComponent ()  
		{    
			this.Load += new System.EventHandler (this.Page_Load);
		}
	}
}
