/*
 * Code-behind for a scrollbar page with six splitters, each declared with two panes and one split
 * bar. The n_1 and n_2 suffixes number the panes within splitter n, and _1 numbers its bar.
 * Scrolling behaviour is set on the controls themselves, because Page_Load is empty and no server
 * code touches the panes.
 */
using System;

namespace Telerik.SplitterExamplesCSharp.Scrollbars
{
	public class DefaultCS : Telerik.QuickStart.XhtmlPage
	{

		protected Telerik.WebControls.RadPane RadPane1_1;
		protected Telerik.WebControls.RadSplitBar RadSplitbar1_1;
		protected Telerik.WebControls.RadPane RadPane1_2;
		protected Telerik.WebControls.RadSplitter RadSplitter1;
		protected Telerik.WebControls.RadPane RadPane2_1;
		protected Telerik.WebControls.RadSplitBar RadSplitbar2_1;
		protected Telerik.WebControls.RadPane RadPane2_2;
		protected Telerik.WebControls.RadSplitter RadSplitter2;
		protected Telerik.WebControls.RadPane RadPane3_1;
		protected Telerik.WebControls.RadSplitBar RadSplitbar3_1;
		protected Telerik.WebControls.RadPane RadPane3_2;
		protected Telerik.WebControls.RadSplitter RadSplitter3;
		protected Telerik.WebControls.RadPane RadPane4_1;
		protected Telerik.WebControls.RadSplitBar RadSplitbar4_1;
		protected Telerik.WebControls.RadPane RadPane4_2;
		protected Telerik.WebControls.RadSplitter RadSplitter4;
		/// <summary>
		/// Groups 5 and 6 use the Radpane, Radsplitbar and Radsplitter spelling. Each field name
		/// must match its control's ID for the binding to work.
		/// </summary>
		protected Telerik.WebControls.RadPane Radpane5_1;
		protected Telerik.WebControls.RadSplitBar Radsplitbar5_1;
		protected Telerik.WebControls.RadPane Radpane5_2;
		protected Telerik.WebControls.RadSplitter Radsplitter5;
		protected Telerik.WebControls.RadPane Radpane6_1;
		protected Telerik.WebControls.RadSplitBar Radsplitbar6_1;
		protected Telerik.WebControls.RadPane Radpane6_2;
		protected Telerik.WebControls.RadSplitter Radsplitter6;

		private void Page_Load (object sender, System.EventArgs e)
		{
		}

		/// <summary>
		/// Page_Load is wired before base.OnInit so it is registered before the Load event fires.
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
