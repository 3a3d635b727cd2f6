Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports Telerik.WebControls
Namespace SP_ClientSideEvents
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
        ' InitializeComponent must run before MyBase.OnInit so that handlers it attaches are in
        ' place when Init is raised.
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
