/*
 * On the first request the page opens a Jet OLE DB connection to News.mdb in the page's own
 * folder. It reads NewsID, NewsDate and NewsText for every row of the News table and binds the
 * open reader to NewsGrid. Postbacks skip the query entirely. The splitter and pane fields take no
 * part in the data flow.
 */
using System;
using System.Data.OleDb;

namespace Telerik.SplitterExamplesCSharp.Default
{
	public class DefaultCS : Telerik.QuickStart.XhtmlPage
	{
		protected Telerik.WebControls.RadSplitter RadSplitter1;
		protected Telerik.WebControls.RadSplitter splitter1;
		protected Telerik.WebControls.RadPane navigationPane;
		protected Telerik.WebControls.RadSplitBar RadSplitbar1;
		protected Telerik.WebControls.RadSplitBar RadSplitbar2;
		protected Telerik.WebControls.RadPane contentPane;
		protected Telerik.WebControls.RadPane bottom;
		protected Telerik.WebControls.RadSplitter RadSplitter3;
		protected Telerik.WebControls.RadPane topPane;
		protected Telerik.WebControls.RadSplitter RadSplitter2;
		protected Telerik.WebControls.RadPane RadPane2;
		protected System.Web.UI.WebControls.DataGrid NewsGrid;

		private void Page_Load (object sender, System.EventArgs e)
		{
			// Only the initial GET reads the database. On postback nothing is rebound here, so
			// whatever the grid shows then is not refreshed by this method.
			if (!Page.IsPostBack) 
				ReadAllRecords();
		}
		
		private OleDbConnection CreateConnection()
		{
			OleDbConnection aConn = new OleDbConnection();
			// TemplateSourceDirectory is the page's virtual folder, and MapPath turns it into a
			// physical path. The database is therefore expected beside the page, and moving the
			// page means moving News.mdb with it.
			aConn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Request.MapPath(TemplateSourceDirectory + "\\News.mdb") + ";User ID=;Password=;";
			// The connection is returned already open. The caller owns it and is responsible for
			// closing it, as ReadAllRecords does in its finally block.
			aConn.Open();
			return aConn;
		}

		private void ReadAllRecords()
		{
			OleDbConnection aConn = CreateConnection();
			// There is no WHERE or ORDER BY clause, so every row is returned in whatever order the
			// provider gives.
			OleDbCommand objCmdSelect = new OleDbCommand ("SELECT NewsID, NewsDate, NewsText FROM News", aConn);
			try
			{
				// The grid is bound straight to a data reader rather than a filled table. DataBind
				// must consume the reader fully before the connection is closed below, because a
				// reader cannot be read once its connection is closed.
				NewsGrid.DataSource = objCmdSelect.ExecuteReader() ;
				NewsGrid.DataBind() ;
			}
			finally
			{
				// The close runs even if ExecuteReader or DataBind throws, so a failed query does
				// not leave the connection open.
				aConn.Close();
			}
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
