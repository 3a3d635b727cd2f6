<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.SaveLoadStateOnServer.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="RadSplitter1" runat="server">
  <radspl:RadPane id="LeftPane" runat="server" Width="150px" />
  <radspl:RadSplitBar id="RadSplitBar1" runat="server" />
  <radspl:RadPane id="MiddlePane1" runat="server" />
  <radspl:RadSplitBar id="RadSplitBar2" runat="server" />
  <radspl:RadPane id="MiddlePane2" runat="server">
    <radspl:RadSplitter id="Radsplitter2" runat="server" Orientation="Horizontal">
      <radspl:RadPane id="Radpane1" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar4" runat="server" />
      <radspl:RadPane id="Radpane2" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar5" runat="server" />
      <radspl:RadPane id="Radpane3" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar6" runat="server" />
      <radspl:RadPane id="Radpane4" runat="server" />
    </radspl:RadSplitter>
  </radspl:RadPane>
  <radspl:RadSplitBar id="Radsplitbar3" runat="server" />
  <radspl:RadPane id="EndPane" runat="server" />
</radspl:RadSplitter>
<asp:Button id="SaveState" runat="server" Text="SaveState" />
<asp:Button id="LoadState" runat="server" Text="LoadState" />
</form>
</body>
</html>
