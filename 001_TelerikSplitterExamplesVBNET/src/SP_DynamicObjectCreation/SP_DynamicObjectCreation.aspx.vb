Imports Telerik.WebControls
Imports System.Web.UI.WebControls
Namespace SP_DynamicObjectCreation
Partial Public Class DefaultVB
    Inherits Telerik.QuickStart.XhtmlPage

    ''' <summary>
    ''' Runs on every request, postbacks included, because controls created in code are not part of
    ''' the markup and must be built again each time.
    ''' </summary>
    Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Put user code to initialize the page here
        Dim newSlidingZone As New RadSlidingZone

        Dim newSlidingPane1 As New RadSlidingPane()
        newSlidingPane1.Title = "Pane 1"
        newSlidingPane1.Width = Unit.Pixel(100)
        Dim label1 As New Label()
        label1.Text = "Content of Pane 1"
        newSlidingPane1.Controls.Add(label1)

        Dim newSlidingPane2 As New RadSlidingPane()
        newSlidingPane2.Title = "Pane 2"
        newSlidingPane2.Width = Unit.Pixel(150)
        Dim label2 As New Label()
        label2.Text = "Content of Pane 2"
        newSlidingPane2.Controls.Add(label2)

        'Add RadSlidingPanes to RadSlidingZone
        newSlidingZone.Items.Add(newSlidingPane1)
        ' The order of the Add calls sets the order of the panes: Pane 1 (100 px) comes first and
        ' Pane 2 (150 px) second.
        newSlidingZone.Items.Add(newSlidingPane2)

        'Add RadSlidingZone to the left RadPane
        LeftPane.Controls.Add(newSlidingZone)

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

End Class
End Namespace
