Namespace SP_DynamicObjectCreation
Partial Public Class DefaultVB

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
    '''RightPane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RightPane As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''RadSplitter1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RadSplitter1 As Global.Telerik.WebControls.RadSplitter

    '''<summary>
    '''splitter1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected splitter1 As Global.Telerik.WebControls.RadSplitter
End Class
End Namespace
