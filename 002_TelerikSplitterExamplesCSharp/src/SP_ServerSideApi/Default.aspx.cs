/*
 * Button click handlers change the item list of RadSlidingZone1 on the server. They append,
 * prepend or insert a new 100-pixel sliding pane with a title and a label, or remove the first
 * item. InitializeComponent, called from OnInit, subscribes each button, so every button field
 * must be non-null by then.
 */
using System;
using System.Web.UI.WebControls;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.SP_ServerSideApi
{
    public class DefaultCS : Telerik.QuickStart.XhtmlPage
    {
        protected Button AddNewPaneAtEnd;
        protected Button AddNewPaneAtStart;
        protected Button AddPaneAtPosition;
        protected Button RemoveFirstPane;
        protected RadSplitter RadSplitter1;
        protected RadSlidingPane Pane1;
        protected RadSlidingPane Pane2;
        protected RadPane LeftPane;
        protected RadSplitBar RadSplitbar1;
        protected RadPane Middle;
        protected RadSlidingZone RadSlidingZone1;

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

            this.AddNewPaneAtEnd.Click += new System.EventHandler(this.AddNewPaneAtEnd_Click);
            this.AddNewPaneAtStart.Click += new System.EventHandler(this.AddNewPaneAtStart_Click);
            this.AddPaneAtPosition.Click += new System.EventHandler(this.AddPaneAtPosition_Click);
            this.RemoveFirstPane.Click += new System.EventHandler(this.RemoveFirstPane_Click);
            this.Load += new System.EventHandler(this.Page_Load);

        }
        #endregion

        private void AddNewPaneAtEnd_Click(object sender, System.EventArgs e)
        {
            RadSlidingPane newPane = new RadSlidingPane();
			newPane.Title = "New End Pane";
			Label lbl = new Label();
            lbl.Text = "New Pane at the end was just added";
            newPane.Width = Unit.Pixel(100);
            newPane.Controls.Add(lbl);
            // Add places the pane after every existing item in the zone.
            this.RadSlidingZone1.Items.Add(newPane);
        }

        private void AddNewPaneAtStart_Click(object sender, System.EventArgs e)
        {
            RadSlidingPane newPane = new RadSlidingPane();
			newPane.Title = "New Start Pane";
			Label lbl = new Label();
            lbl.Text = "New Pane at START was just added";
            newPane.Controls.Add(lbl);
            newPane.Width = Unit.Pixel(100);
            // Index 0 puts the new pane ahead of all current items, so it becomes the one
            // RemoveFirstPane_Click removes next.
            this.RadSlidingZone1.Items.Insert(0, newPane);
        }

        private void AddPaneAtPosition_Click(object sender, System.EventArgs e)
        {
            // Zero-based: position 1 is the second slot. That is why the label shows position + 1,
            // here 2, and the title says 2nd.
            int position = 1;
            RadSlidingPane newPane = new RadSlidingPane();
			newPane.Title = "New 2nd Pane";
			Label lbl = new Label();
            lbl.Text = string.Format("New Pane at position {0} was just added", position + 1);
            newPane.Controls.Add(lbl);
            newPane.Width = Unit.Pixel(100);
            this.RadSlidingZone1.Items.Insert(position, newPane);
        }

        private void RemoveFirstPane_Click(object sender, System.EventArgs e)
        {
            // Removes whatever item is at index 0, whether it came from markup or was added by a
            // handler.
            this.RadSlidingZone1.Items.RemoveAt(0);
        }


    }
}
