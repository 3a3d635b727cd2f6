<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.SP_ServerSideApi.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="RadSplitter1" runat="server">
  <radspl:RadPane id="LeftPane" runat="server">
    <radspl:RadSlidingZone id="RadSlidingZone1" runat="server">
      <radspl:RadSlidingPane id="Pane1" runat="server" Title="Pane1" />
      <radspl:RadSlidingPane id="Pane2" runat="server" Title="Pane2" />
    </radspl:RadSlidingZone>
  </radspl:RadPane>
  <radspl:RadSplitBar id="RadSplitbar1" runat="server" />
  <radspl:RadPane id="Middle" runat="server" />
</radspl:RadSplitter>
<asp:Button id="AddNewPaneAtEnd" runat="server" Text="AddNewPaneAtEnd" />
<asp:Button id="AddNewPaneAtStart" runat="server" Text="AddNewPaneAtStart" />
<asp:Button id="AddPaneAtPosition" runat="server" Text="AddPaneAtPosition" />
<asp:Button id="RemoveFirstPane" runat="server" Text="RemoveFirstPane" />
</form>
</body>
</html>
