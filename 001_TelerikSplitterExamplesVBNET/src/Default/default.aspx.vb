' Code-behind for a page that lists news items from a local Access database in a DataGrid placed
' among splitter panes. On the first request, ReadAllRecords gets an open connection from
' CreateConnection, binds a reader over the News table to NewsGrid and then closes the connection.
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Web
Imports System.Web.SessionState
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Data.OleDb
Imports Telerik.WebControls
Imports Telerik.QuickStart

Namespace [Default]
	Public Class DefaultVB
	    Inherits Telerik.QuickStart.XhtmlPage
	    Protected RadSplitter1 As RadSplitter
	    Protected splitter1 As RadSplitter
	    Protected navigationPane As RadPane
	    Protected RadSplitbar1 As RadSplitBar
	    Protected RadSplitbar2 As RadSplitBar
	    Protected contentPane As RadPane
	    Protected bottom As RadPane
	    Protected RadSplitter3 As RadSplitter
	    Protected topPane As RadPane
	    Protected RadSplitter2 As RadSplitter
	    Protected RadPane2 As RadPane
	    Protected NewsGrid As DataGrid

		Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
			' Only the first request queries the database; on postback the grid keeps what its
			' view state carries instead of being rebound.
			If Not Me.Page.IsPostBack Then
				ReadAllRecords()
			End If
		End Sub

		Private Function CreateConnection() As OleDbConnection
			Dim dbConnection As New OleDbConnection()
			' The database path is resolved against the page's own folder, so News.mdb has to sit
			' beside the .aspx file.
			dbConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Request.MapPath(TemplateSourceDirectory & "\News.mdb") & ";User ID=;Password=;"
			dbConnection.Open()
			Return dbConnection
		End Function

		Private Sub ReadAllRecords()
			Dim dbConnection As OleDbConnection = CreateConnection()
			Dim dbCommand As New OleDbCommand("SELECT NewsID, NewsDate, NewsText FROM News", dbConnection)
			Try
				' DataBind reads the reader through to its end, so the connection has to stay open
				' until binding finishes.
				Me.NewsGrid.DataSource = dbCommand.ExecuteReader()
				Me.NewsGrid.DataBind()
			Finally
				' Closing in Finally releases the connection even when the query or the binding
				' throws.
				dbConnection.Close()
			End Try
		End Sub


		#Region "Web Form Designer generated code"
		Overrides Protected Sub OnInit(ByVal e As System.EventArgs)
			'
			'CODEGEN: This call is required by the ASP.NET Web Form Designer.
			'
			InitializeComponent()
			MyBase.OnInit(e)
		End Sub

		
		  Private Sub InitializeComponent()
		
		End Sub
		#End Region

	End Class
End Namespace
