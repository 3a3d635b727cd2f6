/*
 * Code-behind for a nested-splitter page that declares four RadSplitter, nine RadPane and four
 * RadSplitBar fields. Each field is bound to the markup control with the same ID. The server only
 * wires up an empty Page_Load, so how the splitters nest is decided entirely by the markup.
 */
using System;

namespace Telerik.SplitterExamplesCSharp.NestedSplitters
{
	public class DefaultCS : Telerik.QuickStart.XhtmlPage
	{

		protected Telerik.WebControls.RadPane navigationPane;
		protected Telerik.WebControls.RadSplitBar RadSplitbar1;
		protected Telerik.WebControls.RadPane topPane;
		protected Telerik.WebControls.RadSplitBar RadSplitbar2;
		protected Telerik.WebControls.RadPane Radpane2;
		protected Telerik.WebControls.RadSplitter RadSplitter2;
		protected Telerik.WebControls.RadPane contentPane;
		protected Telerik.WebControls.RadPane bottomPane;
		protected Telerik.WebControls.RadPane Radpane1;
		protected Telerik.WebControls.RadSplitBar Radsplitbar3;
		protected Telerik.WebControls.RadPane Radpane4;
		protected Telerik.WebControls.RadSplitBar Radsplitbar4;
		protected Telerik.WebControls.RadPane Radpane5;
		protected Telerik.WebControls.RadSplitter Radsplitter4;
		protected Telerik.WebControls.RadPane Radpane3;
		protected Telerik.WebControls.RadSplitter Radsplitter3;
		/// <summary>
		/// RadSplitter1 is declared last. Field order here does not reflect which splitter contains
		/// which.
		/// </summary>
		protected Telerik.WebControls.RadSplitter RadSplitter1;

		private void Page_Load (object sender, System.EventArgs e)
		{
		}

		/// <summary>
		/// Load is wired before base.OnInit so that the empty Page_Load handler is registered in
		/// time.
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
