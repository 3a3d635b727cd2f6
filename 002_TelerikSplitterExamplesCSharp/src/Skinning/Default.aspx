<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.Skinning.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<asp:RadioButtonList id="RadioButtonList1" runat="server" AutoPostBack="True" DataTextField="Name" DataValueField="Name" />
<radspl:RadSplitter id="RadSplitter1" runat="server">
  <radspl:RadPane id="RadPane1" runat="server">
    <radspl:RadSlidingZone id="SlidingZone1" runat="server">
      <radspl:RadSlidingPane id="Contacts" runat="server" Title="Contacts" />
      <radspl:RadSlidingPane id="Calendar" runat="server" Title="Calendar">
        <asp:Calendar id="calendar1" runat="server" />
      </radspl:RadSlidingPane>
    </radspl:RadSlidingZone>
  </radspl:RadPane>
  <radspl:RadSplitBar id="RadSplitbar1" runat="server" />
  <radspl:RadPane id="Radpane2" runat="server">
    <radspl:RadSplitter id="Radsplitter3" runat="server" Orientation="Horizontal">
      <radspl:RadPane id="Radpane6" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar4" runat="server" />
      <radspl:RadPane id="Radpane7" runat="server">
        <radspl:RadSplitter id="Radsplitter4" runat="server">
          <radspl:RadPane id="Radpane8" runat="server" />
          <radspl:RadSplitBar id="Radsplitbar5" runat="server" />
          <radspl:RadPane id="Radpane9" runat="server" />
        </radspl:RadSplitter>
      </radspl:RadPane>
    </radspl:RadSplitter>
  </radspl:RadPane>
  <radspl:RadSplitBar id="RadSplitBar2" runat="server" />
  <radspl:RadPane id="Radpane10" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="RadSplitter2" runat="server">
  <radspl:RadPane id="RadPane3" runat="server" />
  <radspl:RadSplitBar id="Radsplitbar3" runat="server" />
  <radspl:RadPane id="Radpane4" runat="server" />
  <radspl:RadSplitBar id="Radsplitbar6" runat="server" />
  <radspl:RadPane id="Radpane5" runat="server" />
</radspl:RadSplitter>
</form>
</body>
</html>
