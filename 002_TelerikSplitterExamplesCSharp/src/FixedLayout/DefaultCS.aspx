<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.FixedLayout.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="Radsplitter5" runat="server">
  <radspl:RadPane id="Radpane9" runat="server" />
  <radspl:RadPane id="Radpane10" runat="server">
    <radspl:RadSplitter id="Radsplitter6" runat="server" Orientation="Horizontal">
      <radspl:RadPane id="Radpane11" runat="server">
        <radspl:RadSplitter id="Radsplitter1" runat="server">
          <radspl:RadPane id="Radpane1" runat="server" />
          <radspl:RadPane id="Radpane2" runat="server" />
        </radspl:RadSplitter>
      </radspl:RadPane>
      <radspl:RadPane id="Radpane12" runat="server" />
    </radspl:RadSplitter>
  </radspl:RadPane>
</radspl:RadSplitter>
</form>
</body>
</html>
