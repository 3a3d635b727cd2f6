/*
 * Lets the user pick a skin for two splitters from a radio list. On the first request the list is
 * filled with the subfolders of RadSplitter1's SkinsPath, and the entry equal to its current Skin
 * is selected. A selection change copies the chosen value into the Skin of both RadSplitter1 and
 * RadSplitter2. Before every render, each item's text is replaced with a thumbnail image plus the
 * value, and the values stay unchanged.
 */
using System;
using System.Collections;
using System.IO;
using System.Web.UI.WebControls;
using Telerik.WebControls;

namespace Telerik.SplitterExamplesCSharp.Skinning
{
    public class DefaultCS : Telerik.QuickStart.XhtmlPage
    {
        protected RadSplitter RadSplitter1;
        protected RadSplitter RadSplitter2;
        protected RadPane RadPane1;
        protected RadSplitBar RadSplitbar1;
        protected RadPane Radpane2;
        protected RadSplitBar RadSplitBar2;
        protected RadPane Radpane4;
        protected RadSplitBar Radsplitbar3;
        protected RadPane Radpane5;
        protected RadPane RadPane3;
        protected RadPane Radpane6;
        protected RadSplitBar Radsplitbar4;
        protected RadPane Radpane8;
        protected RadSplitBar Radsplitbar5;
        protected RadPane Radpane9;
        protected RadSplitter Radsplitter4;
        protected RadPane Radpane7;
        protected RadSplitter Radsplitter3;
        protected RadSlidingPane Contacts;
        protected System.Web.UI.WebControls.Calendar calendar1;
        protected RadSlidingPane Calendar;
        protected RadSlidingZone SlidingZone1;
        protected RadPane Radpane10;
        protected RadSplitBar Radsplitbar6;
        protected RadioButtonList RadioButtonList1;

        private void Page_Load(object sender, System.EventArgs e)
        {
            // Skipping postbacks keeps the list's items and the user's posted selection instead of
            // rebuilding them each time.
            if (!this.Page.IsPostBack)
            {
                // MapPath turns the virtual SkinsPath into a physical folder so DirectoryInfo can
                // enumerate it.
                string AbsPathInsideVDir = Server.MapPath(this.RadSplitter1.SkinsPath);
                System.IO.DirectoryInfo dirInfo = new DirectoryInfo(AbsPathInsideVDir);
                ArrayList list = new ArrayList();
                // Each subfolder becomes one radio option. It matches a skin only if its bound
                // value equals the Skin string.
                foreach (DirectoryInfo tempInfo in dirInfo.GetDirectories())
                {
                    list.Add(tempInfo);
                }

                RadioButtonList1.DataSource = list;
                RadioButtonList1.DataBind();

                // FindByValue returns null when no folder matches the splitter's current Skin; the
                // list then has no selection.
                ListItem item = RadioButtonList1.Items.FindByValue(this.RadSplitter1.Skin);
                if (item != null)
                    item.Selected = true;
            }
        } 
      
        protected override void OnInit(EventArgs e)
        {
            InitializeComponent();
            
            base.OnInit(e);
        }
		
        #region Web Form Designer generated code
        /// <summary>
        /// PreRender runs after Load and the change handler, so the thumbnail text is applied to
        /// the bound items on every request. The img onclick passes a click on to the image's
        /// parent element.
        /// </summary>
        private void InitializeComponent()
        {    

            this.RadioButtonList1.SelectedIndexChanged += new System.EventHandler(this.RadioButtonList1_SelectedIndexChanged);
            this.Load += new System.EventHandler(this.Page_Load);
            this.PreRender += new System.EventHandler(this.DefaultCS_PreRender);

        }
        #endregion
        
        /// <summary>
        /// Changes the skin of the control
        /// </summary>
        private void RadioButtonList1_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            // Both lines read the same selected item, so the two splitters always get one skin.
            this.RadSplitter1.Skin = this.RadioButtonList1.Items[this.RadioButtonList1.SelectedIndex].Value;
            this.RadSplitter2.Skin = this.RadioButtonList1.Items[this.RadioButtonList1.SelectedIndex].Value;
        }
        
        /// <summary>
        /// Changes the text of the skin radiolist
        /// </summary>
        private void DefaultCS_PreRender(object sender, System.EventArgs e)
        {
            //Adds thumbnails
            foreach (ListItem item in RadioButtonList1.Items)
                item.Text = string.Format("<img src='thumbnails/{0}.gif' alt='' onclick='if(this.parentNode.click)this.parentNode.click();'/> {0}", item.Value);
        }
        
    }
}
