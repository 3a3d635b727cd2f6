Namespace SP_SlideDirection
Partial Public Class DefaultVB

    '''<summary>
    '''Radsplitbar3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar3 As Global.Telerik.WebControls.RadSplitBar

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
    '''SlidingZone1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected SlidingZone1 As Global.Telerik.WebControls.RadSlidingZone

    '''<summary>
    '''LeftPane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected LeftPane As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''RadSplitbar1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RadSplitbar1 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''MiddlePane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MiddlePane As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar2 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radslidingpane1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane1 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingpane2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane2 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingpane3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane3 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingzone1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingzone1 As Global.Telerik.WebControls.RadSlidingZone

    '''<summary>
    '''EndPane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EndPane As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar4 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radslidingpane4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane4 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingpane5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane5 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingpane6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane6 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingzone2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingzone2 As Global.Telerik.WebControls.RadSlidingZone

    '''<summary>
    '''Radpane1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane1 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radpane2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane2 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radslidingpane7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane7 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingpane8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane8 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingpane9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane9 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingzone3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingzone3 As Global.Telerik.WebControls.RadSlidingZone

    '''<summary>
    '''Radpane3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane3 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter2 As Global.Telerik.WebControls.RadSplitter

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
