/*
 * Code-behind for a page with one RadSplitter, three RadPane fields and two RadSplitBar fields.
 * The server does no work on load, since Page_Load is empty.
 */
using System;

namespace Telerik.SplitterExamplesCSharp.ClientSideApi
{
	public class DefaultCS : Telerik.QuickStart.XhtmlPage
	{
		protected Telerik.WebControls.RadPane RadPane1;
		protected Telerik.WebControls.RadSplitBar RadSplitbar1;
		protected Telerik.WebControls.RadPane Radpane2;
		protected Telerik.WebControls.RadSplitBar RadSplitBar2;
		protected Telerik.WebControls.RadPane EndPa;
		protected Telerik.WebControls.RadSplitter RadSplitter1;

		private void Page_Load (object sender, System.EventArgs e)
		{
		}

		/// <summary>
		/// InitializeComponent runs before base.OnInit so that the Load handler is attached before
		/// the rest of the page lifecycle raises Load.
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
