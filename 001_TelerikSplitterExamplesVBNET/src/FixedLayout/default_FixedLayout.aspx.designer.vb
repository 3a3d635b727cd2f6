Namespace FixedLayout

Partial Public Class [DefaultVB]

    '''<summary>
    '''Radpane9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane9 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radpane11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane11 As Global.Telerik.WebControls.RadPane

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
    '''Radsplitter1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter1 As Global.Telerik.WebControls.RadSplitter

    '''<summary>
    '''Radpane12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane12 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter6 As Global.Telerik.WebControls.RadSplitter

    '''<summary>
    '''Radpane10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane10 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter5 As Global.Telerik.WebControls.RadSplitter
End Class
End Namespace
