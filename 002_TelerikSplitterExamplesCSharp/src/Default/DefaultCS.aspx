<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.Default.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="RadSplitter1" runat="server">
  <radspl:RadPane id="navigationPane" runat="server" />
  <radspl:RadSplitBar id="RadSplitbar1" runat="server" />
  <radspl:RadPane id="contentPane" runat="server">
    <radspl:RadSplitter id="RadSplitter2" runat="server" Orientation="Horizontal">
      <radspl:RadPane id="topPane" runat="server">
        <radspl:RadSplitter id="RadSplitter3" runat="server">
          <radspl:RadPane id="RadPane2" runat="server" />
        </radspl:RadSplitter>
      </radspl:RadPane>
      <radspl:RadSplitBar id="RadSplitbar2" runat="server" />
      <radspl:RadPane id="bottom" runat="server">
        <asp:DataGrid id="NewsGrid" runat="server" />
        <radspl:RadSplitter id="splitter1" runat="server" />
      </radspl:RadPane>
    </radspl:RadSplitter>
  </radspl:RadPane>
</radspl:RadSplitter>
</form>
</body>
</html>
