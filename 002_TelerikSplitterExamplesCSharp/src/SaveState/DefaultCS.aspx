<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.SaveState.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<asp:Button id="Button1" runat="server" Text="Button1" />
<radspl:RadSplitter id="RadSplitter1" runat="server">
  <radspl:RadPane id="RadPane1" runat="server" />
  <radspl:RadSplitBar id="RadSplitbar1" runat="server" />
  <radspl:RadPane id="Radpane2" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="Radsplitter2" runat="server">
  <radspl:RadPane id="Radpane3" runat="server" />
  <radspl:RadSplitBar id="Radsplitbar2" runat="server" />
  <radspl:RadPane id="Radpane4" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="Radsplitter3" runat="server">
  <radspl:RadPane id="Radpane5" runat="server" />
  <radspl:RadSplitBar id="Radsplitbar3" runat="server" />
  <radspl:RadPane id="Radpane6" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="Radsplitter4" runat="server">
  <radspl:RadPane id="Radpane7" runat="server" />
  <radspl:RadSplitBar id="Radsplitbar4" runat="server" />
  <radspl:RadPane id="Radpane8" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="Radsplitter5" runat="server">
  <radspl:RadPane id="Radpane9" runat="server" />
  <radspl:RadSplitBar id="Radsplitbar5" runat="server" />
  <radspl:RadPane id="Radpane10" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="Radsplitter6" runat="server">
  <radspl:RadPane id="Radpane11" runat="server" />
  <radspl:RadSplitBar id="Radsplitbar6" runat="server" />
  <radspl:RadPane id="Radpane12" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="Radsplitter7" runat="server">
  <radspl:RadPane id="Radpane13" runat="server" />
  <radspl:RadSplitBar id="Radsplitbar7" runat="server" />
  <radspl:RadPane id="Radpane14" runat="server">
    <radspl:RadSplitter id="Radsplitter8" runat="server" Orientation="Horizontal">
      <radspl:RadPane id="Radpane15" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar8" runat="server" />
      <radspl:RadPane id="Radpane16" runat="server" />
    </radspl:RadSplitter>
  </radspl:RadPane>
</radspl:RadSplitter>
<asp:Button id="Button2" runat="server" Text="Button2" />
</form>
</body>
</html>
