<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.ClientSideEvents.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="OuterSplitter" runat="server">
  <radspl:RadPane id="MainPane" runat="server">
    <radspl:RadSplitter id="NestedSplitter" runat="server" Orientation="Horizontal">
      <radspl:RadPane id="TopPane" runat="server" />
      <radspl:RadSplitBar id="RadSplitbar2" runat="server" />
      <radspl:RadPane id="BottomPane" runat="server" />
    </radspl:RadSplitter>
  </radspl:RadPane>
  <radspl:RadSplitBar id="RadSplitbar1" runat="server" />
  <radspl:RadPane id="RightPane" runat="server" />
</radspl:RadSplitter>
</form>
</body>
</html>
