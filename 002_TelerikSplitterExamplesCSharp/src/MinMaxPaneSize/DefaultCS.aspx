<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.MinMaxPaneSize.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="RadSplitter1" runat="server">
  <radspl:RadPane id="RadPane1" runat="server" />
  <radspl:RadSplitBar id="RadSplitbar1" runat="server" />
  <radspl:RadPane id="RadPane2" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="RadSplitter2" runat="server" Orientation="Horizontal">
  <radspl:RadPane id="RadPane3" runat="server" />
  <radspl:RadSplitBar id="Radsplitbar2" runat="server" />
  <radspl:RadPane id="RadPane4" runat="server" />
</radspl:RadSplitter>
</form>
</body>
</html>
