/*
 * Code-behind for a page with two splitters, OuterSplitter and NestedSplitter, declared as fields
 * along with their panes and split bars. The server side only wires up an empty Page_Load, so no
 * server logic runs for this page.
 */
using System;

namespace Telerik.SplitterExamplesCSharp.ClientSideEvents
{
	public class DefaultCS : Telerik.QuickStart.XhtmlPage
	{
		protected Telerik.WebControls.RadPane TopPane;
		protected Telerik.WebControls.RadSplitBar RadSplitbar2;
		protected Telerik.WebControls.RadPane BottomPane;
		protected Telerik.WebControls.RadPane MainPane;
		protected Telerik.WebControls.RadSplitBar RadSplitbar1;
		protected Telerik.WebControls.RadSplitter NestedSplitter;
		protected Telerik.WebControls.RadSplitter OuterSplitter;
		protected Telerik.WebControls.RadPane RightPane;

		private void Page_Load (object sender, System.EventArgs e)
		{
		}

		/// <summary>
		/// The Load handler is attached here, ahead of base.OnInit, so it is already registered
		/// when the Load event fires.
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
