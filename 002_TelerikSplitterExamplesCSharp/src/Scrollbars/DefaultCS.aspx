<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.Scrollbars.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="RadSplitter1" runat="server">
  <radspl:RadPane id="RadPane1_1" runat="server" />
  <radspl:RadSplitBar id="RadSplitbar1_1" runat="server" />
  <radspl:RadPane id="RadPane1_2" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="RadSplitter2" runat="server">
  <radspl:RadPane id="RadPane2_1" runat="server" />
  <radspl:RadSplitBar id="RadSplitbar2_1" runat="server" />
  <radspl:RadPane id="RadPane2_2" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="RadSplitter3" runat="server">
  <radspl:RadPane id="RadPane3_1" runat="server" />
  <radspl:RadSplitBar id="RadSplitbar3_1" runat="server" />
  <radspl:RadPane id="RadPane3_2" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="RadSplitter4" runat="server">
  <radspl:RadPane id="RadPane4_1" runat="server" />
  <radspl:RadSplitBar id="RadSplitbar4_1" runat="server" />
  <radspl:RadPane id="RadPane4_2" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="Radsplitter5" runat="server">
  <radspl:RadPane id="Radpane5_1" runat="server" />
  <radspl:RadSplitBar id="Radsplitbar5_1" runat="server" />
  <radspl:RadPane id="Radpane5_2" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="Radsplitter6" runat="server">
  <radspl:RadPane id="Radpane6_1" runat="server" />
  <radspl:RadSplitBar id="Radsplitbar6_1" runat="server" />
  <radspl:RadPane id="Radpane6_2" runat="server" />
</radspl:RadSplitter>
</form>
</body>
</html>
