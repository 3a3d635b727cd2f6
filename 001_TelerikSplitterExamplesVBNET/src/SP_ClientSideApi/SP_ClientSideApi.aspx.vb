Imports Telerik.WebControls

Namespace SP_ClientSideApi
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
        ' Designer setup runs before MyBase.OnInit, so anything it wires up is in place before the
        ' base class raises Init.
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
