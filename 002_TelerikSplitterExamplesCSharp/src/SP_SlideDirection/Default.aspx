<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.SP_SlideDirection.DefaultCS" %>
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
  <radspl:RadPane id="MiddlePane" runat="server">
    <radspl:RadSplitter id="Radsplitter2" runat="server" Orientation="Horizontal">
      <radspl:RadPane id="Radpane1" runat="server">
        <radspl:RadSlidingZone id="Radslidingzone2" runat="server">
          <radspl:RadSlidingPane id="Radslidingpane4" runat="server" Title="Radslidingpane4" />
          <radspl:RadSlidingPane id="Radslidingpane5" runat="server" Title="Radslidingpane5" />
          <radspl:RadSlidingPane id="Radslidingpane6" runat="server" Title="Radslidingpane6" />
        </radspl:RadSlidingZone>
      </radspl:RadPane>
      <radspl:RadSplitBar id="Radsplitbar3" runat="server" />
      <radspl:RadPane id="Radpane2" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar4" runat="server" />
      <radspl:RadPane id="Radpane3" runat="server">
        <radspl:RadSlidingZone id="Radslidingzone3" runat="server">
          <radspl:RadSlidingPane id="Radslidingpane7" runat="server" Title="Radslidingpane7" />
          <radspl:RadSlidingPane id="Radslidingpane8" runat="server" Title="Radslidingpane8" />
          <radspl:RadSlidingPane id="Radslidingpane9" runat="server" Title="Radslidingpane9" />
        </radspl:RadSlidingZone>
      </radspl:RadPane>
    </radspl:RadSplitter>
  </radspl:RadPane>
  <radspl:RadSplitBar id="Radsplitbar2" runat="server" />
  <radspl:RadPane id="EndPane" runat="server">
    <radspl:RadSlidingZone id="Radslidingzone1" runat="server">
      <radspl:RadSlidingPane id="Radslidingpane1" runat="server" Title="Radslidingpane1" />
      <radspl:RadSlidingPane id="Radslidingpane2" runat="server" Title="Radslidingpane2" />
      <radspl:RadSlidingPane id="Radslidingpane3" runat="server" Title="Radslidingpane3" />
    </radspl:RadSlidingZone>
  </radspl:RadPane>
</radspl:RadSplitter>
</form>
</body>
</html>
