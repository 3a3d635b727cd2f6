Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.QuickStart
Imports Telerik.WebControls
Imports System.Collections

Namespace ServerSideApi

    Partial Public Class [DefaultVB]
        Inherits Telerik.QuickStart.XhtmlPage

        Private Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
            'Put user code to initialize the page here
        End Sub

        ''' <summary>
        ''' InitializeComponent runs before the base OnInit, so anything it sets up is in place
        ''' before the Init event is raised.
        ''' </summary>
        Protected Overrides Sub OnInit(ByVal e As EventArgs)
            InitializeComponent()
            MyBase.OnInit(e)
        End Sub

        Private Sub InitializeComponent()

        End Sub

        Private Sub AddNewSplitBarAtEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewSplitBarAtEnd.Click
            Dim newBar As New RadSplitBar()
            ' The CollapseMode property will work when set during runtime (not at design-time). 
            ' It also forces the collapse mode for all splitbars to this specific one.
            ' (see markup file)
            newBar.CollapseMode = RadSplitBarCollapseMode.Forward
            ' Add appends after the last item, whether that is a pane or a bar.
            RadSplitter1.Items.Add(newBar)
        End Sub

        Private Sub AddNewPaneAtEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewPaneAtEnd.Click
            Dim newPane As New RadPane
            Dim label As New Label
            label.Text = "New Pane at the end was just added"
            ' New Unit(100) is 100 pixels.
            newPane.Width = New Unit(100)
            newPane.Controls.Add(label)
            ' There is no need to configure the splitbar, as it will inherits its settings
            ' from the defaults set on the splitter (in design-time). 
            RadSplitter1.Items.Add(newPane)
        End Sub
        Private Sub AddNewPaneAtStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewPaneAtStart.Click
            Dim newPane As New RadPane
            Dim label As New Label
            label.Text = "New Pane at START was just added"
            newPane.Controls.Add(label)
            newPane.Width = New Unit(100)
            ' Index 0 of the combined item list puts this pane before every existing pane and bar.
            RadSplitter1.Items.Insert(0, newPane)
        End Sub

        ' Adds a splitbar at the beginning
        Private Sub AddSplitBarAtStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSplitBarAtStart.Click
            Dim newBar As New RadSplitBar
            ' The CollapseMode parameter should be changed with caution, in this case the default
            ' is expanded and we reverse this, so the Pane located before it (and after it) will collapse.
            newBar.CollapseMode = RadSplitBarCollapseMode.Backward
            RadSplitter1.Items.Insert(0, newBar)
        End Sub

        Private Sub AddPaneAtPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPaneAtPosition.Click
            Dim newPane As New RadPane
            Dim label As New Label
            ' Indexes Items, which mixes panes and split bars, so 2 is the third item overall, not
            ' the third pane; the label shows 2 + 1 = 3.
            Dim position As Integer = 2
            label.Text = String.Format("New Pane at position {0} was just added", (position + 1))
            newPane.Controls.Add(label)
            newPane.Width = New Unit(100)
            ' Items at position 2 and after each move one place to the right.
            RadSplitter1.Items.Insert(position, newPane)
        End Sub

        ' Adds a splitbar at random position
        Private Sub AddSplitBarAtPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSplitBarAtPosition.Click
            Dim position As Integer = 2
            Dim newBar As New RadSplitBar
            ' The CollapseMode parameter should be changed with caution, in this case the default
            ' is expanded and we reverse this, so the Pane located before it (and after it) will collapse.
            newBar.CollapseMode = RadSplitBarCollapseMode.Both
            RadSplitter1.Items.Insert(position, newBar)
        End Sub

        ''' <summary>
        ''' Requires at least one pane. GetPanes lists panes only, so panes(0) is the first pane,
        ''' but its slot in Items may come after split bars.
        ''' </summary>
        Private Sub RemoveFirstPane_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveFirstPane.Click
            Dim panes As ArrayList = RadSplitter1.GetPanes()
            Dim paneToRemove As RadPane
            paneToRemove = DirectCast(panes(0), RadPane)

            Dim positionToRemove As Integer = paneToRemove.Index

            ' RemoveAt takes the position in Items, which holds panes and bars together, so the
            ' pane's Index is used rather than 0.
            RadSplitter1.Items.RemoveAt(positionToRemove)
        End Sub

        ''' <summary>
        ''' Requires at least one split bar. GetSplitBars lists bars only, so the bar's Index gives
        ''' its real slot in Items.
        ''' </summary>
        Private Sub RemoveFirstSplitBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveFirstSplitBar.Click
            Dim splitbars As ArrayList = RadSplitter1.GetSplitBars()
            Dim splitBarToRemove As RadSplitBar
            splitBarToRemove = DirectCast(splitbars(0), RadSplitBar)

            Dim positionToRemove As Integer = splitBarToRemove.Index

            RadSplitter1.Items.RemoveAt(positionToRemove)
        End Sub

        ''' <summary>
        ''' WithEvents lets the Handles clauses above bind each button's Click; the names must match
        ''' the control IDs in the markup.
        ''' </summary>
        Protected WithEvents AddNewSplitBarAtEnd As Button
        Protected WithEvents RemoveFirstSplitBar As Button
        Protected WithEvents AddNewPaneAtEnd As Button
        Protected WithEvents AddNewPaneAtStart As Button
        Protected WithEvents RemoveFirstPane As Button
        Protected WithEvents AddSplitBarAtStart As Button
        Protected WithEvents AddPaneAtPosition As Button
        Protected WithEvents AddSplitBarAtPosition As Button

    End Class
End Namespace
