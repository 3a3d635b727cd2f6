<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.NestedSplitters.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="RadSplitter1" runat="server">
  <radspl:RadPane id="navigationPane" runat="server" />
  <radspl:RadSplitBar id="RadSplitbar1" runat="server" />
  <radspl:RadPane id="contentPane" runat="server">
    <radspl:RadSplitter id="RadSplitter2" runat="server" Orientation="Horizontal">
      <radspl:RadPane id="topPane" runat="server" />
      <radspl:RadSplitBar id="RadSplitbar2" runat="server" />
      <radspl:RadPane id="Radpane2" runat="server" />
    </radspl:RadSplitter>
  </radspl:RadPane>
  <radspl:RadPane id="bottomPane" runat="server">
    <radspl:RadSplitter id="Radsplitter3" runat="server">
      <radspl:RadPane id="Radpane1" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar3" runat="server" />
      <radspl:RadPane id="Radpane3" runat="server">
        <radspl:RadSplitter id="Radsplitter4" runat="server" Orientation="Horizontal">
          <radspl:RadPane id="Radpane4" runat="server" />
          <radspl:RadSplitBar id="Radsplitbar4" runat="server" />
          <radspl:RadPane id="Radpane5" runat="server" />
        </radspl:RadSplitter>
      </radspl:RadPane>
    </radspl:RadSplitter>
  </radspl:RadPane>
</radspl:RadSplitter>
</form>
</body>
</html>
