Imports Telerik.WebControls
Imports System.IO
Imports System.Collections

Namespace Skinning
Partial Public Class DefaultVB
    Inherits Telerik.QuickStart.XhtmlPage

    ''' <summary>
    ''' Fills the skin picker only on first load, so a postback does not rebind the list and lose
    ''' the user's choice.
    ''' </summary>
    Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Put user code to initialize the page here
        If (Not Page.IsPostBack) Then
            ' Each subfolder under the splitter's skins path becomes one choice in the list.
            Dim skinsPath As String = Page.Server.MapPath(RadSplitter1.SkinsPath)
            Dim d As New IO.DirectoryInfo(skinsPath)
            Dim skinsList As New ArrayList()
            Dim di As DirectoryInfo
            For Each di In d.GetDirectories
                skinsList.Add(di)
            Next
            Dim selectedListItem As ListItem

            RadioButtonList1.DataSource = skinsList
            RadioButtonList1.DataBind()

            ' FindByValue returns Nothing when no item matches RadSplitter1.Skin; the list then
            ' has no selection.
            selectedListItem = RadioButtonList1.Items.FindByValue(RadSplitter1.Skin)
            If selectedListItem IsNot Nothing Then selectedListItem.Selected = True
        End If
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

#Region "Change the skin based on the entry in the selected index"
    Private Sub RadioButtonList1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonList1.SelectedIndexChanged
        ' Both splitters get the same skin value, so they change together.
        RadSplitter1.Skin = RadioButtonList1.Items(RadioButtonList1.SelectedIndex).Value
        RadSplitter2.Skin = RadioButtonList1.Items(RadioButtonList1.SelectedIndex).Value
    End Sub
#End Region

    Private Sub DefaultVB_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PreRender
        Dim item As ListItem
        For Each item In RadioButtonList1.Items
            ' Only Text is replaced, so Value still holds the skin name the handler uses. Clicking
            ' the thumbnail passes the click on to the parent element.
            item.Text = String.Format("<img src='thumbnails/{0}.gif' alt='' onclick='if(this.parentNode.click)this.parentNode.click();'/> {0}", item.Value)
        Next

    End Sub
End Class
End Namespace
