' Code-behind for a page with two splitters, one nested inside the other. Their panes and split
' bars are protected fields that ASP.NET binds by control ID. Page_Load is empty, so the server
' sets none of their state.
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Web
Imports System.Web.SessionState
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.WebControls
Imports Telerik.QuickStart

Namespace ClientSideEvents
	Public Class DefaultVB
	    Inherits Telerik.QuickStart.XhtmlPage

        Protected TopPane As RadPane
        Protected RadSplitbar2 As RadSplitBar
        Protected BottomPane As RadPane
	    Protected MainPane As RadPane
	    Protected RadSplitbar1 As RadSplitBar
	    Protected NestedSplitter As RadSplitter
	    Protected OuterSplitter As RadSplitter
        Protected RightPane As RadPane

		Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		End Sub

		#Region "Web Form Designer generated code"
		''' <summary>
		''' InitializeComponent is empty, so this override only hands off to the base page's OnInit.
		''' </summary>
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
