/*
 * Builds a complete splitter tree in code and places it inside the SplitterHolder panel. The outer
 * splitter is 700 by 200 pixels and holds, in order, a 100-pixel label pane, a bar, a pane whose
 * content comes from ContentUrl, a second bar, and a 300-pixel right pane. The right pane contains
 * a horizontal nested splitter with a top label pane, a bar and a bottom label pane.
 */
using System;
using System.Web.UI.WebControls;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.DynamicObjectCreation
{
	public class DefaultCS : Telerik.QuickStart.XhtmlPage
	{
		protected Telerik.WebControls.RadPane pane1;
		protected Telerik.WebControls.RadSplitter splitter1;
		protected System.Web.UI.WebControls.Button Button1;
		protected System.Web.UI.WebControls.Panel SplitterHolder;

		/// <summary>
		/// This runs on every request, postbacks included. Controls created in code are not
		/// recreated by ASP.NET on their own, so the whole tree has to be rebuilt on each request
		/// or it vanishes after a postback.
		/// </summary>
		private void Page_Load(object sender, System.EventArgs e)
		{
			RadSplitter rsp= new RadSplitter();
			rsp.Width=Unit.Pixel(700);
			rsp.Height=Unit.Pixel(200);

			RadPane rp_left = new RadPane();
			rp_left.Width=Unit.Pixel(100);
			Label lbl_left = new Label();
			lbl_left.Text="Content of Left Pane";
			rp_left.Controls.Add(lbl_left);
			// Items.Add order is the visual order of the splitter, so each split bar must be added
			// between the two panes it separates.
			rsp.Items.Add(rp_left);

			RadSplitBar rsb_1;
			rsb_1 = new RadSplitBar();
			// rsb_1 and rsb_3 set CollapseMode to Both, while rsb_2 keeps its default value.
			rsb_1.CollapseMode = RadSplitBarCollapseMode.Both;
			rsp.Items.Add(rsb_1);

			RadPane rp_frame = new RadPane();
			// This pane has no child controls and no width; its content is set only through
			// ContentUrl.
			rp_frame.ContentUrl = "http://google.com";
			rsp.Items.Add(rp_frame);

			RadSplitBar rsb_2;
			rsb_2 = new RadSplitBar();
			rsp.Items.Add(rsb_2);

			RadPane rp_right = new RadPane();
			// Scrolling is enabled on both axes for the pane that hosts the nested splitter.
			rp_right.Scrolling=RadSplitterPaneScrolling.Both;
			rp_right.Width=Unit.Pixel(300);

			RadSplitter rs2 = new RadSplitter();
			rs2.Orientation=RadSplitterOrientation.Horizontal;
			rs2.ID="NestedSplitter2";

			RadPane rp_up = new RadPane();
			Label lbl_up = new Label();
			lbl_up.Text = "Nested Splitter Top Text";
			rp_up.Controls.Add(lbl_up);
			rs2.Items.Add(rp_up);

			RadSplitBar rsb_3;
			rsb_3 = new RadSplitBar();
			rsb_3.CollapseMode = RadSplitBarCollapseMode.Both;
			rs2.Items.Add(rsb_3);

			
			RadPane rp_below = new RadPane();
			Label lbl_below = new Label();
			lbl_below.Text="Nested Splitter Bottom Text";
			rp_below.Controls.Add(lbl_below);
			rs2.Items.Add(rp_below);
		
			// The nested splitter is fully populated before it goes into rp_right, and rp_right is
			// added as the last item so it sits after rsb_2.
			rp_right.Controls.Add(rs2);
			rsp.Items.Add(rp_right);

			// Adding the finished tree to the panel last places it in the page's control tree in
			// one step.
			SplitterHolder.Controls.Add(rsp);

		}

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
