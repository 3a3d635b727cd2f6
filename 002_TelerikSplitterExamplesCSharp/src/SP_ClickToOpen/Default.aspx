<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.SP_ClickToOpen.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="RadSplitter1" runat="server">
  <radspl:RadPane id="LeftPane" runat="server">
    <radspl:RadSlidingZone id="SlidingZone1" runat="server">
      <radspl:RadSlidingPane id="Pane1" runat="server" Title="Pane1" />
      <radspl:RadSlidingPane id="Pane2" runat="server" Title="Pane2" />
      <radspl:RadSlidingPane id="Pane3" runat="server" Title="Pane3" />
    </radspl:RadSlidingZone>
  </radspl:RadPane>
  <radspl:RadSplitBar id="RadSplitbar1" runat="server" />
  <radspl:RadPane id="EndPane" runat="server" />
</radspl:RadSplitter>
</form>
</body>
</html>
