' Builds a splitter entirely in code and adds it to the SplitterHolder panel. The outer splitter
' alternates panes and split bars: a 100-pixel left pane with a label, a pane that loads an
' external URL, and a 300-pixel right pane. The right pane holds a horizontal nested splitter with
' top and bottom label panes. The build is not guarded by IsPostBack, so the dynamic tree is
' recreated on every request; without that, it would be missing after a postback.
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

Namespace DynamicObjectCreation
	Public Class DefaultVB
	    Inherits Telerik.QuickStart.XhtmlPage
	    Protected pane1 As RadPane
	    Protected splitter1 As RadSplitter
	    Protected Button1 As System.Web.UI.WebControls.Button
	    Protected SplitterHolder As Panel

		Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
			Dim mySplitter As New RadSplitter
			mySplitter.Width = Unit.Pixel(700)
			mySplitter.Height = Unit.Pixel(200)

			Dim myPaneLeft As New RadPane
			myPaneLeft.Width = Unit.Pixel(100)
			Dim myLabelLeft As New Label
			myLabelLeft.Text = "Content of Left Pane"
			myPaneLeft.Controls.Add(myLabelLeft)
			mySplitter.Items.Add(myPaneLeft)

			Dim myBarLeft As New RadSplitBar
			myBarLeft.CollapseMode = RadSplitBarCollapseMode.Forward
			mySplitter.Items.Add(myBarLeft)

			Dim myPaneMiddle As New RadPane
			' ContentUrl makes this pane show an external page rather than child controls; unlike
			' its neighbours, it is given no width.
			myPaneMiddle.ContentUrl = "http://google.com"
			mySplitter.Items.Add(myPaneMiddle)

			Dim myBarRight As New RadSplitBar
			mySplitter.Items.Add(myBarRight)

			Dim myPaneRight As New RadPane
            myPaneRight.Scrolling = RadSplitterPaneScrolling.Both
			myPaneRight.Width = Unit.Pixel(300)
			Dim nestedSplitter2 As New RadSplitter
			nestedSplitter2.Orientation = RadSplitterOrientation.Horizontal
			' Only the nested splitter gets an explicit ID; the other controls built here are left
			' with generated ones.
			nestedSplitter2.ID = "NestedSplitter2"
			Dim myPaneTop As New RadPane
			Dim nestedLabel1 As New Label
			nestedLabel1.Text = "Nested Splitter Top Text"
			myPaneTop.Controls.Add(nestedLabel1)

			nestedSplitter2.Items.Add(myPaneTop)

			Dim nestedBar As New RadSplitBar
			nestedBar.CollapseMode = RadSplitBarCollapseMode.Forward
			nestedSplitter2.Items.Add(nestedBar)


			Dim myPaneBottom As New RadPane
			Dim nestedLabel2 As New Label
			nestedLabel2.Text = "Nested Splitter Bottom Text"
			myPaneBottom.Controls.Add(nestedLabel2)
			nestedSplitter2.Items.Add(myPaneBottom)

			' The nested splitter goes into the pane's Controls, not into an Items collection,
			' which is what nests it inside the right pane.
			myPaneRight.Controls.Add(nestedSplitter2)
			mySplitter.Items.Add(myPaneRight)
			SplitterHolder.Controls.Add(mySplitter)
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
