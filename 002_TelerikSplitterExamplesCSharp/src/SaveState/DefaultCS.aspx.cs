/*
 * Code-behind for a state-saving page that declares 8 RadSplitter, 16 RadPane and 8 RadSplitBar
 * fields, plus two buttons. The server code only wires up an empty Page_Load. Neither Button1 nor
 * Button2 has a click handler attached in this class, so any state handling runs outside this
 * server code.
 */
using System;

namespace Telerik.SplitterExamplesCSharp.SaveState
{
	public class DefaultCS : Telerik.QuickStart.XhtmlPage
	{

		/// <summary>
		/// Button1 and Button2 are bound to the markup buttons by ID, but nothing here subscribes
		/// to their Click events.
		/// </summary>
		protected System.Web.UI.WebControls.Button Button1;
		protected Telerik.WebControls.RadPane RadPane1;
		protected Telerik.WebControls.RadSplitBar RadSplitbar1;
		protected Telerik.WebControls.RadPane Radpane2;
		protected Telerik.WebControls.RadSplitter RadSplitter1;
		protected Telerik.WebControls.RadPane Radpane3;
		protected Telerik.WebControls.RadSplitBar Radsplitbar2;
		protected Telerik.WebControls.RadPane Radpane4;
		protected Telerik.WebControls.RadSplitter Radsplitter2;
		protected Telerik.WebControls.RadPane Radpane5;
		protected Telerik.WebControls.RadSplitBar Radsplitbar3;
		protected Telerik.WebControls.RadPane Radpane6;
		protected Telerik.WebControls.RadSplitter Radsplitter3;
		protected Telerik.WebControls.RadPane Radpane7;
		protected Telerik.WebControls.RadSplitBar Radsplitbar4;
		protected Telerik.WebControls.RadPane Radpane8;
		protected Telerik.WebControls.RadSplitter Radsplitter4;
		protected Telerik.WebControls.RadPane Radpane9;
		protected Telerik.WebControls.RadSplitBar Radsplitbar5;
		protected Telerik.WebControls.RadPane Radpane10;
		protected Telerik.WebControls.RadSplitter Radsplitter5;
		protected Telerik.WebControls.RadPane Radpane11;
		protected Telerik.WebControls.RadSplitBar Radsplitbar6;
		protected Telerik.WebControls.RadPane Radpane12;
		protected Telerik.WebControls.RadSplitter Radsplitter6;
		protected Telerik.WebControls.RadPane Radpane13;
		protected Telerik.WebControls.RadSplitBar Radsplitbar7;
		protected Telerik.WebControls.RadPane Radpane15;
		protected Telerik.WebControls.RadSplitBar Radsplitbar8;
		protected Telerik.WebControls.RadPane Radpane16;
		protected Telerik.WebControls.RadSplitter Radsplitter8;
		protected Telerik.WebControls.RadPane Radpane14;
		/// <summary>
		/// Radpane14 and Radsplitter7 are declared after Radsplitter8. Field order does not change
		/// the layout.
		/// </summary>
		protected Telerik.WebControls.RadSplitter Radsplitter7;
		protected System.Web.UI.WebControls.Button Button2;

		private void Page_Load (object sender, System.EventArgs e)
		{
		}

		override protected void OnInit (EventArgs e) 
		{
			InitializeComponent ();
			base.OnInit (e);
		}
		
		/// <summary>
		/// Only Load is wired up here, with no button events. Adding server handling for the
		/// buttons would mean subscribing their Click events in this method.
		/// </summary>
		private void InitializeComponent ()  
		{    
			this.Load += new System.EventHandler (this.Page_Load);
		}
	}
}
