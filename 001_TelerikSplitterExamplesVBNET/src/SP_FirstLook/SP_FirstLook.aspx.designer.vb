Imports System.Web.UI

Namespace SP_FirstLook
Partial Public Class DefaultVB

    '''<summary>
    '''RadSlidingPane1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RadSlidingPane1 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingpane2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane2 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''LeftPane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected LeftPane As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar1 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''MiddlePane1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MiddlePane1 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''RadSplitBar2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RadSplitBar2 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''MiddlePane2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MiddlePane2 As Global.Telerik.WebControls.RadPane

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
    '''Radslidingpane3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane3 As Global.Telerik.WebControls.RadSlidingPane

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
    '''Radslidingzone1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingzone1 As Global.Telerik.WebControls.RadSlidingZone

    '''<summary>
    '''Radslidingpane9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane9 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingpane10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane10 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingpane11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane11 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingpane12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane12 As Global.Telerik.WebControls.RadSlidingPane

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
    '''Radsplitbar4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar4 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane2 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar5 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane3 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar6 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radslidingpane13 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane13 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingpane14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane14 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingpane15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane15 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingpane16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingpane16 As Global.Telerik.WebControls.RadSlidingPane

    '''<summary>
    '''Radslidingzone3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radslidingzone3 As Global.Telerik.WebControls.RadSlidingZone

    '''<summary>
    '''Radpane4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane4 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter2 As Global.Telerik.WebControls.RadSplitter

    '''<summary>
    '''Form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''Form2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Form2 As Global.System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''Form3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Form3 As Global.System.Web.UI.HtmlControls.HtmlForm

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
