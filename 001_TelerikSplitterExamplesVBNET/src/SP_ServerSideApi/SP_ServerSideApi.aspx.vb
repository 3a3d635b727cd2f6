' Handles four button clicks that change the items of RadSlidingZone1. Three handlers each build a
' RadSlidingPane 100 pixels wide holding one Label, then add it at the end, at index 0 or at index
' 1. The fourth handler removes the item at index 0. Page_Load and InitializeComponent do nothing.
Imports Telerik.WebControls
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace SP_ServerSideApi
Partial Public Class DefaultVB
	Inherits Telerik.QuickStart.XhtmlPage

	Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		'Put user code to initialize the page here
	End Sub

	Protected Overrides Sub OnInit(ByVal e As EventArgs)
		'
		'CODEGEN: This call is required by the ASP.NET Web Form Designer.
		'
		InitializeComponent()
		MyBase.OnInit(e)
	End Sub

	'''<summary>
	'''Required method for Designer support - do not modify
	'''the contents of this method with the code editor.
	'''</summary>
	Private Sub InitializeComponent()

	End Sub

#Region "Add a Pane to the end of the RadSlidingZone"
	Private Sub AddNewPaneAtEnd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddNewPaneAtEnd.Click

		Dim newPane As New RadSlidingPane()
		newPane.Title = "New End Pane"
		Dim newLabel As New Label()
		newLabel.Text = "New Pane at the end was just added"
		newPane.Width = Unit.Pixel(100)
		newPane.Controls.Add(newLabel)
		RadSlidingZone1.Items.Add(newPane)

	End Sub
#End Region

#Region "Add a Pane to the beginning of the RadSlidingZone"
	Private Sub AddNewPaneAtStart_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddNewPaneAtStart.Click
		Dim newPane As New RadSlidingPane()
		newPane.Title = "New Start Pane"
		Dim newLabel As New Label()
		newLabel.Text = "New Pane at START was just added"
		newPane.Controls.Add(newLabel)
		newPane.Width = Unit.Pixel(100)
		' Inserting at index 0 shifts every existing item one place right, so the new pane becomes
		' the first.
		RadSlidingZone1.Items.Insert(0, newPane)
	End Sub
#End Region

#Region "Add a Pane to a specified position in the RadSlidingZone"
	Private Sub AddPaneAtPosition_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddPaneAtPosition.Click
		Dim position As Integer = 1
		Dim newPane As New RadSlidingPane()
		newPane.Title = "New 2nd Pane"
		Dim newLabel As New Label()
		' The label shows position + 1 so it reads as a one-based place: index 1 displays as
		' "position 2", matching the title "New 2nd Pane".
		newLabel.Text = String.Format("New Pane at position {0} was just added", position + 1)
		newPane.Controls.Add(newLabel)
		newPane.Width = Unit.Pixel(100)
		' Index 1 places the pane after the current first item; later items shift one place right.
		RadSlidingZone1.Items.Insert(position, newPane)
	End Sub
#End Region

	Private Sub RemoveFirstPane_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveFirstPane.Click
		' Removes whatever item is currently first in the zone's Items collection.
		RadSlidingZone1.Items.RemoveAt(0)
	End Sub
End Class
End Namespace
