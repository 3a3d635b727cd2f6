/*
 * Saves and restores pane layouts in session state. SaveState_Click walks RadSplitter1.Items,
 * snapshots each RadPane into a PaneSettings object, and stores the resulting Hashtable, keyed by
 * pane ID, under the "Settings" session key. LoadState_Click reads that table back and writes each
 * snapshot onto the pane with the same ID. Split bars are skipped, and only items enumerated by
 * RadSplitter1.Items are saved or restored.
 */
using System;
using System.Collections;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.SaveLoadStateOnServer
{
	public class DefaultCS : Telerik.QuickStart.XhtmlPage
	{
		protected Telerik.WebControls.RadPane LeftPane;
		protected Telerik.WebControls.RadSplitBar RadSplitBar1;
		protected Telerik.WebControls.RadPane MiddlePane1;
		protected Telerik.WebControls.RadSplitBar RadSplitBar2;
		protected Telerik.WebControls.RadPane MiddlePane2;
		protected Telerik.WebControls.RadSplitBar Radsplitbar3;
		protected Telerik.WebControls.RadPane EndPane;
		protected Telerik.WebControls.RadPane Radpane1;
		protected Telerik.WebControls.RadSplitBar Radsplitbar4;
		protected Telerik.WebControls.RadPane Radpane2;
		protected Telerik.WebControls.RadSplitBar Radsplitbar5;
		protected Telerik.WebControls.RadPane Radpane3;
		protected Telerik.WebControls.RadSplitBar Radsplitbar6;
		protected Telerik.WebControls.RadPane Radpane4;
		protected Telerik.WebControls.RadSplitter Radsplitter2;
		protected System.Web.UI.WebControls.Button SaveState;
		protected System.Web.UI.WebControls.Button LoadState;
		protected Telerik.WebControls.RadSplitter RadSplitter1;

		private void Page_Load (object sender, System.EventArgs e)
		{
			
		}
			
		protected void SaveState_Click(object sender, System.EventArgs e)
		{

			// A new table is built on every click, so a save replaces any earlier snapshot
			// completely instead of merging with it.
			Hashtable ht = new Hashtable();
			foreach (RadSplitterItem item in RadSplitter1.Items)
				if (item is RadPane)
					ht[item.ID] = PaneSettings.GetSettings((RadPane)item);
			// The snapshot lives in the current user's session, so it survives across requests
			// only for that session.
			Session["Settings"] = ht;
		}

		protected void LoadState_Click(object sender, System.EventArgs e)
		{			
			Hashtable ht = (Hashtable)Session["Settings"];
			// If no save has happened in this session, the table is null and the click does
			// nothing.
			if (ht!=null) 
			{
				foreach (RadSplitterItem item in RadSplitter1.Items)
					if (item is RadPane) 
					{
						// Each pane receives the snapshot stored under its own ID at save time.
						PaneSettings ps = (PaneSettings)ht[item.ID];
						ps.SetSettings((RadPane)item);
					}
			}
		}

		/// <summary>
		/// A plain holder for nine pane properties, copied out by GetSettings and copied back by
		/// SetSettings. Its fields are public so the values can be read and set directly.
		/// </summary>
		public class PaneSettings 
		{
			public System.Web.UI.WebControls.Unit Width;
			public System.Web.UI.WebControls.Unit Height;
			public int MinWidth;
			public int MinHeight;
			public int MaxWidth;
			public int MaxHeight;
			public bool InitiallyCollapsed;
			public bool Locked;
			public string ContentUrl;

			/// <summary>
			/// Both constructors are private, so instances are created only through GetSettings.
			/// </summary>
			private PaneSettings()
			{
			}

			private PaneSettings(System.Web.UI.WebControls.Unit width, System.Web.UI.WebControls.Unit height, int minWidth, int minHeight, int maxWidth, int maxHeight, bool initiallyCollapsed, bool locked, string contentUrl)
			{
				Width = width;
				Height = height;
				MinWidth = minWidth;
				MinHeight = minHeight;
				MaxWidth = maxWidth;
				MaxHeight = maxHeight;
				InitiallyCollapsed = initiallyCollapsed;
				Locked = locked;
				ContentUrl = contentUrl; 
			}
			/// <summary>
			/// Captures the pane's values at the moment of the call. Width and Height are Unit
			/// structs, so later changes to the pane do not alter the snapshot.
			/// </summary>
			public static PaneSettings GetSettings(RadPane pane) 
			{
				return new PaneSettings(
					pane.Width,
					pane.Height,
					pane.MinWidth,
					pane.MinHeight,
					pane.MaxWidth,
					pane.MaxHeight,
					pane.InitiallyCollapsed,
					pane.Locked,
					pane.ContentUrl);
			}
			
			/// <summary>
			/// Writes all nine values back, ContentUrl included, overwriting whatever the pane
			/// currently holds for each of them.
			/// </summary>
			public void SetSettings(RadPane pane) 
			{
				pane.Width = Width;
				pane.Height = Height;
				pane.MinWidth = MinWidth;
				pane.MinHeight = MinHeight;
				pane.MaxWidth = MaxWidth;
				pane.MaxHeight = MaxHeight;
				pane.InitiallyCollapsed = InitiallyCollapsed;
				pane.Locked = Locked;
				pane.ContentUrl = ContentUrl;
			}
		}

		override protected void OnInit (EventArgs e) 
		{
			InitializeComponent ();
			base.OnInit (e);
		}
		
		private void InitializeComponent ()  
		{    
			// Both button handlers are attached here, before base.OnInit, so postback click events
			// from SaveState and LoadState reach SaveState_Click and LoadState_Click.
			this.SaveState.Click += new System.EventHandler (this.SaveState_Click);
			LoadState.Click += new System.EventHandler (this.LoadState_Click);
			this.Load += new System.EventHandler (this.Page_Load);
		}
	}
}
