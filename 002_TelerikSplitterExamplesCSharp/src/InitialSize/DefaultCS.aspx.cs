/*
 * Code-behind for a sizing page that declares 9 RadSplitter, 27 RadPane and 18 RadSplitBar fields.
 * The declarations mostly repeat the run pane, bar, pane, bar, pane, splitter. All layout and
 * sizing live on the controls themselves, because the only server code is an empty Page_Load wired
 * up in InitializeComponent.
 */
using System;

namespace Telerik.SplitterExamplesCSharp.InitialSize
{
	public class DefaultCS : Telerik.QuickStart.XhtmlPage
	{

		/// <summary>
		/// Each protected field is bound by ASP.NET to the markup control whose ID equals the field
		/// name. Renaming a field without renaming that ID breaks the link and leaves the field
		/// null.
		/// </summary>
		protected Telerik.WebControls.RadPane RadPane1;
		protected Telerik.WebControls.RadSplitBar RadSplitbar1;
		protected Telerik.WebControls.RadPane RadPane2;
		protected Telerik.WebControls.RadSplitBar RadSplitbar2;
		protected Telerik.WebControls.RadPane Radpane3;
		protected Telerik.WebControls.RadPane Radpane4;
		protected Telerik.WebControls.RadSplitBar Radsplitbar3;
		protected Telerik.WebControls.RadPane Radpane5;
		protected Telerik.WebControls.RadSplitBar Radsplitbar4;
		protected Telerik.WebControls.RadPane Radpane6;
		/// <summary>
		/// Radsplitter2 closes the first full run of three panes and two bars. Radpane3 and
		/// Radpane4 are declared back to back, with no splitter between them.
		/// </summary>
		protected Telerik.WebControls.RadSplitter Radsplitter2;
		protected Telerik.WebControls.RadPane Radpane13;
		protected Telerik.WebControls.RadSplitBar Radsplitbar9;
		protected Telerik.WebControls.RadPane Radpane14;
		protected Telerik.WebControls.RadSplitBar Radsplitbar10;
		protected Telerik.WebControls.RadPane Radpane15;
		protected Telerik.WebControls.RadSplitter Radsplitter5;
		protected Telerik.WebControls.RadPane Radpane7;
		protected Telerik.WebControls.RadSplitBar Radsplitbar5;
		protected Telerik.WebControls.RadPane Radpane8;
		protected Telerik.WebControls.RadSplitBar Radsplitbar6;
		protected Telerik.WebControls.RadPane Radpane9;
		protected Telerik.WebControls.RadSplitter Radsplitter3;
		protected Telerik.WebControls.RadPane Radpane10;
		protected Telerik.WebControls.RadSplitBar Radsplitbar7;
		protected Telerik.WebControls.RadPane Radpane11;
		protected Telerik.WebControls.RadSplitBar Radsplitbar8;
		protected Telerik.WebControls.RadPane Radpane12;
		protected Telerik.WebControls.RadSplitter Radsplitter4;
		protected Telerik.WebControls.RadPane Radpane16;
		protected Telerik.WebControls.RadSplitBar Radsplitbar11;
		protected Telerik.WebControls.RadPane Radpane17;
		protected Telerik.WebControls.RadSplitBar Radsplitbar12;
		protected Telerik.WebControls.RadPane Radpane18;
		protected Telerik.WebControls.RadSplitter Radsplitter6;
		protected Telerik.WebControls.RadPane Radpane19;
		protected Telerik.WebControls.RadSplitBar Radsplitbar13;
		protected Telerik.WebControls.RadPane Radpane20;
		protected Telerik.WebControls.RadSplitBar Radsplitbar14;
		protected Telerik.WebControls.RadPane Radpane21;
		protected Telerik.WebControls.RadSplitter Radsplitter7;
		protected Telerik.WebControls.RadPane Radpane22;
		protected Telerik.WebControls.RadSplitBar Radsplitbar15;
		protected Telerik.WebControls.RadPane Radpane23;
		protected Telerik.WebControls.RadSplitBar Radsplitbar16;
		protected Telerik.WebControls.RadPane Radpane24;
		protected Telerik.WebControls.RadSplitter Radsplitter8;
		protected Telerik.WebControls.RadPane Radpane25;
		protected Telerik.WebControls.RadSplitBar Radsplitbar17;
		protected Telerik.WebControls.RadPane Radpane26;
		protected Telerik.WebControls.RadSplitBar Radsplitbar18;
		protected Telerik.WebControls.RadPane Radpane27;
		protected Telerik.WebControls.RadSplitter Radsplitter9;
		/// <summary>
		/// RadSplitter1 is declared after every group. Declaration order has no effect on the
		/// rendered layout, which the markup decides.
		/// </summary>
		protected Telerik.WebControls.RadSplitter RadSplitter1;

		/// <summary>
		/// Empty handler; any server-side change to pane sizes would have to be made here or
		/// earlier, before the page renders.
		/// </summary>
		private void Page_Load (object sender, System.EventArgs e)
		{
		}

		/// <summary>
		/// InitializeComponent must run before base.OnInit so that Page_Load is subscribed before
		/// the lifecycle reaches Load.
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
