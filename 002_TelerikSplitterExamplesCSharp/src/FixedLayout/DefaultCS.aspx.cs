/*
 * Code-behind for a fixed-layout page that declares three RadSplitter and six RadPane fields but
 * no split bar fields. There is no server logic, since Page_Load is empty.
 */
using System;

namespace Telerik.SplitterExamplesCSharp.FixedLayout
{
	public class DefaultCS : Telerik.QuickStart.XhtmlPage
	{

		protected Telerik.WebControls.RadPane Radpane9;
		protected Telerik.WebControls.RadPane Radpane11;
		protected Telerik.WebControls.RadPane Radpane1;
		protected Telerik.WebControls.RadPane Radpane2;
		protected Telerik.WebControls.RadSplitter Radsplitter1;
		protected Telerik.WebControls.RadPane Radpane12;
		protected Telerik.WebControls.RadSplitter Radsplitter6;
		protected Telerik.WebControls.RadPane Radpane10;
		protected Telerik.WebControls.RadSplitter Radsplitter5;

		private void Page_Load (object sender, System.EventArgs e)
		{		
		}

		/// <summary>
		/// The Load handler is wired up before base.OnInit so it is registered before the Load
		/// event is raised.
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
