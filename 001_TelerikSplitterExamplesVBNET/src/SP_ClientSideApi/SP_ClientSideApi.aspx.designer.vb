Namespace SP_ClientSideApi
Partial Public Class DefaultVB

    '''<summary>
    '''RadPane1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RadPane1 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''RadSplitbar1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RadSplitbar1 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane2 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''RadSplitBar2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RadSplitBar2 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''EndPa control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EndPa As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''LeftPane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected LeftPane As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''MiddlePane1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MiddlePane1 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''ExternalContentPane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ExternalContentPane As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar3 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''EndPane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EndPane As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''SlidingZone1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected SlidingZone1 As Global.Telerik.WebControls.RadSlidingZone

    '''<summary>
    '''Pane1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Pane1 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Pane2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Pane2 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Pane3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Pane3 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''RadSplitter1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RadSplitter1 As Global.Telerik.WebControls.RadSplitter
End Class
End Namespace
