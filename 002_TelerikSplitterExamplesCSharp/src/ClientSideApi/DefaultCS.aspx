<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.ClientSideApi.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="RadSplitter1" runat="server">
  <radspl:RadPane id="RadPane1" runat="server" />
  <radspl:RadSplitBar id="RadSplitbar1" runat="server" />
  <radspl:RadPane id="Radpane2" runat="server" />
  <radspl:RadSplitBar id="RadSplitBar2" runat="server" />
  <radspl:RadPane id="EndPa" runat="server" />
</radspl:RadSplitter>
</form>
</body>
</html>
