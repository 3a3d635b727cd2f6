' Code-behind page class that adds nothing to its XhtmlPage base, since its load and init hooks do
' no work.
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.QuickStart

Namespace FixedLayout

Partial Public Class [DefaultVB]
    Inherits Telerik.QuickStart.XhtmlPage

    Private Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'Put user code to initialize the page here
    End Sub

    Protected Overrides Sub OnInit(ByVal e As EventArgs)
        InitializeComponent()
        ' Runs after InitializeComponent, so anything set up there exists before the base Init
        ' handling.
        MyBase.OnInit(e)
    End Sub

    Private Sub InitializeComponent()

    End Sub

End Class
End Namespace
