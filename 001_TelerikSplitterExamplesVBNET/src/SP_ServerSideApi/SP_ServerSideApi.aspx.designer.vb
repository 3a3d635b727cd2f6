Imports System.Web.UI

Namespace SP_ServerSideApi
Partial Public Class DefaultVB
    
    '''<summary>
    '''RadSplitter1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to intcode-behind file.
    '''</remarks>
    Protected RadSplitter1 As Global.Telerik.WebControls.RadSplitter
    
    '''<summary>
    '''Pane1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to intcode-behind file.
    '''</remarks>
    Protected Pane1 As Global.Telerik.WebControls.RadSlidingPane
    
    '''<summary>
    '''Pane2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to intcode-behind file.
    '''</remarks>
    Protected Pane2 As Global.Telerik.WebControls.RadSlidingPane
    
    '''<summary>
    '''LeftPane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to intcode-behind file.
    '''</remarks>
    Protected LeftPane As Global.Telerik.WebControls.RadPane
    
    '''<summary>
    '''RadSplitbar1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to intcode-behind file.
    '''</remarks>
    Protected RadSplitbar1 As Global.Telerik.WebControls.RadSplitBar
    
    '''<summary>
    '''Middle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to intcode-behind file.
    '''</remarks>
    Protected Middle As Global.Telerik.WebControls.RadPane
    
    '''<summary>
    '''RadSlidingZone1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to intcode-behind file.
    '''</remarks>
    Protected RadSlidingZone1 As Global.Telerik.WebControls.RadSlidingZone

    '''<summary>
    '''RemoveFirstPane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to intcode-behind file.
    '''</remarks>
    Protected WithEvents RemoveFirstPane As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''AddPaneAtPosition control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to intcode-behind file.
    '''</remarks>
    Protected WithEvents AddPaneAtPosition As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''AddNewPaneAtStart control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to intcode-behind file.
    '''</remarks>
    Protected WithEvents AddNewPaneAtStart As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''AddNewPaneAtEnd control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to intcode-behind file.
    '''</remarks>
    Protected WithEvents AddNewPaneAtEnd As Global.System.Web.UI.WebControls.Button
End Class
End Namespace
