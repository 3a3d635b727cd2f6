Namespace InitialSize

Partial Public Class [DefaultVB]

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
    '''RadPane2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RadPane2 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''RadSplitbar2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RadSplitbar2 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane3 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radpane4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane4 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar3 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane5 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar4 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane6 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter2 As Global.Telerik.WebControls.RadSplitter

    '''<summary>
    '''Radpane13 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane13 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar9 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane14 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar10 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane15 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter5 As Global.Telerik.WebControls.RadSplitter

    '''<summary>
    '''Radpane7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane7 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar5 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane8 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar6 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane9 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter3 As Global.Telerik.WebControls.RadSplitter

    '''<summary>
    '''Radpane10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane10 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar7 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane11 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar8 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane12 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter4 As Global.Telerik.WebControls.RadSplitter

    '''<summary>
    '''Radpane16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane16 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar11 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane17 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar12 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane18 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter6 As Global.Telerik.WebControls.RadSplitter

    '''<summary>
    '''Radpane19 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane19 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar13 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar13 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane20 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar14 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane21 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane21 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter7 As Global.Telerik.WebControls.RadSplitter

    '''<summary>
    '''Radpane22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane22 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar15 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane23 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane23 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar16 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane24 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane24 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter8 As Global.Telerik.WebControls.RadSplitter

    '''<summary>
    '''Radpane25 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane25 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar17 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane26 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane26 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitbar18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitbar18 As Global.Telerik.WebControls.RadSplitBar

    '''<summary>
    '''Radpane27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radpane27 As Global.Telerik.WebControls.RadPane

    '''<summary>
    '''Radsplitter9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Radsplitter9 As Global.Telerik.WebControls.RadSplitter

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
