/*
 * Button handlers edit the item list of RadSplitter1 on the server. Panes and split bars share one
 * index range in that list. Handlers add a 100-pixel labelled pane or a split bar at the end, at
 * the start or at index 2. They can also remove the first pane or the first split bar, located
 * through GetPanes and GetSplitBars. OnInit subscribes every button, so each button field must be
 * set by then.
 */
using System;
using System.Collections;
using System.Web.UI.WebControls;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.ServerSideApi
{
    public class DefaultCS : Telerik.QuickStart.XhtmlPage
    {
        protected RadPane Pane1;
        protected RadSplitBar RadSplitbar1;
        protected RadPane Pane2;
        protected RadSplitBar Radsplitbar2;
        protected RadPane Pane3;
        protected Button AddNewSplitBarAtEnd;
        protected Button AddNewPaneAtEnd;
        protected Button AddNewPaneAtStart;
        protected Button AddSplitBarAtStart;
        protected Button AddPaneAtPosition;
        protected Button AddSplitBarAtPosition;
        protected Button RemoveFirstPane;
        protected Button RemoveFirstSplitBar;
        protected RadSplitter RadSplitter1;

        private void Page_Load(object sender, System.EventArgs e)
        {
        } 

        protected override void OnInit(EventArgs e)
        {
            InitializeComponent();
            
            base.OnInit(e);
        }
		
        #region Web Form Designer generated code
        private void InitializeComponent()
        {    
            this.AddNewSplitBarAtEnd.Click += new System.EventHandler(this.AddNewSplitBarAtEnd_Click);
            this.AddNewPaneAtEnd.Click += new System.EventHandler(this.AddNewPaneAtEnd_Click);
            this.AddNewPaneAtStart.Click += new System.EventHandler(this.AddNewPaneAtStart_Click);
            this.AddSplitBarAtStart.Click += new System.EventHandler(this.AddSplitBarAtStart_Click);
            this.AddPaneAtPosition.Click += new System.EventHandler(this.AddPaneAtPosition_Click);
            this.AddSplitBarAtPosition.Click += new System.EventHandler(this.AddSplitBarAtPosition_Click);
            this.RemoveFirstPane.Click += new System.EventHandler(this.RemoveFirstPane_Click);
            this.RemoveFirstSplitBar.Click += new System.EventHandler(this.RemoveFirstSplitBar_Click);
            this.Load += new System.EventHandler(this.Page_Load);

        }
        #endregion

        private void AddNewSplitBarAtEnd_Click(object sender, System.EventArgs e)
        {
            RadSplitBar newSplitBar = new RadSplitBar();
            // A bar appended at the end gets Backward; bars added at the start or at index 2 get
            // Both.
            newSplitBar.CollapseMode = RadSplitBarCollapseMode.Backward;
            this.RadSplitter1.Items.Add(newSplitBar);
        }

        private void AddNewPaneAtEnd_Click(object sender, System.EventArgs e)
        {
            RadPane newPane = new RadPane();
            Label lbl = new Label();
            lbl.Text = "New Pane at the end was just added";
            newPane.Width = Unit.Pixel(100);
            newPane.Controls.Add(lbl);
            this.RadSplitter1.Items.Add(newPane);
        }

        private void AddNewPaneAtStart_Click(object sender, System.EventArgs e)
        {
            RadPane newPane = new RadPane();
            Label lbl = new Label();
            lbl.Text = "New Pane at START was just added";
            newPane.Controls.Add(lbl);
            newPane.Width = Unit.Pixel(100);
            // Insert at 0 makes the pane the first item, ahead of any split bar.
            this.RadSplitter1.Items.Insert(0, newPane);
        }

        private void AddSplitBarAtStart_Click(object sender, System.EventArgs e)
        {
            RadSplitBar newSplitBar = new RadSplitBar();
            newSplitBar.CollapseMode = RadSplitBarCollapseMode.Both;
            this.RadSplitter1.Items.Insert(0, newSplitBar);
        }

        private void AddPaneAtPosition_Click(object sender, System.EventArgs e)
        {
            // The index counts panes and split bars together, so position 2 is the third item of
            // either kind, and the label shows 3.
            int position = 2;
            RadPane newPane = new RadPane();
            Label lbl = new Label();
            lbl.Text = string.Format("New Pane at position {0} was just added", position + 1);
            newPane.Controls.Add(lbl);
            newPane.Width = Unit.Pixel(100);
            this.RadSplitter1.Items.Insert(position, newPane);
        }

        private void AddSplitBarAtPosition_Click(object sender, System.EventArgs e)
        {
            int position = 2;
            RadSplitBar newSplitBar = new RadSplitBar();
            newSplitBar.CollapseMode = RadSplitBarCollapseMode.Both;
            // Shares index 2 with AddPaneAtPosition_Click, so whichever runs later takes slot 2
            // and pushes the earlier one to 3.
            this.RadSplitter1.Items.Insert(position, newSplitBar);
        }

        private void RemoveFirstPane_Click(object sender, System.EventArgs e)
        {
            ArrayList panes = this.RadSplitter1.GetPanes();
            // GetPanes yields only panes, so panes[0] is the first pane. On an empty list the
            // ArrayList indexer throws ArgumentOutOfRangeException.
            RadPane pane = (RadPane)panes[0];
            int paneIndex = pane.Index;
            // RemoveAt takes the item index, not the pane's place among panes. If a bar sits at 0
            // and the first pane at 1, Index is 1 and the bar stays.
            this.RadSplitter1.Items.RemoveAt(paneIndex);
        }

        private void RemoveFirstSplitBar_Click(object sender, System.EventArgs e)
        {
            ArrayList splitBars = this.RadSplitter1.GetSplitBars();
            // Same pattern for bars; the cast expects GetSplitBars to hold RadSplitBar objects.
            RadSplitBar splitbar = (RadSplitBar)splitBars[0];
            int splitbarIndex = splitbar.Index;
            this.RadSplitter1.Items.RemoveAt(splitbarIndex);
        }

    }
}
