Namespace NestedSplitters

Partial Public Class [DefaultVB]

    '''<summary>
    '''navigationPane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected navigationPane As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''RadSplitbar1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RadSplitbar1 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''topPane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected topPane As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''RadSplitbar2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RadSplitbar2 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane2 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''RadSplitter2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RadSplitter2 As Global.Telerik.WebControls.RadSplitter

    '''<summary>
    '''contentPane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected contentPane As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''bottomPane control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected bottomPane As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radpane1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane1 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar3 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane4 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar4 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane5 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter4 As Global.Telerik.WebControls.RadSplitter

    '''<summary>
    '''Radpane3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane3 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter3 As Global.Telerik.WebControls.RadSplitter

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
