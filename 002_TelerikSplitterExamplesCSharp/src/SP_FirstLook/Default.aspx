<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.SP_FirstLook.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="Form1" runat="server">
<radspl:RadSplitter id="RadSplitter1" runat="server">
  <radspl:RadPane id="LeftPane" runat="server">
    <radspl:RadSlidingZone id="SlidingZone1" runat="server">
      <radspl:RadSlidingPane id="RadSlidingPane1" runat="server" Title="RadSlidingPane1" />
      <radspl:RadSlidingPane id="Radslidingpane2" runat="server" Title="Radslidingpane2" />
    </radspl:RadSlidingZone>
  </radspl:RadPane>
  <radspl:RadSplitBar id="Radsplitbar1" runat="server" />
  <radspl:RadPane id="MiddlePane1" runat="server">
    <radspl:RadSplitter id="Radsplitter2" runat="server" Orientation="Horizontal">
      <radspl:RadPane id="Radpane1" runat="server">
        <radspl:RadSlidingZone id="Radslidingzone1" runat="server">
          <radspl:RadSlidingPane id="Radslidingpane3" runat="server" Title="Radslidingpane3" />
          <radspl:RadSlidingPane id="Radslidingpane4" runat="server" Title="Radslidingpane4" />
          <radspl:RadSlidingPane id="Radslidingpane5" runat="server" Title="Radslidingpane5" />
          <radspl:RadSlidingPane id="Radslidingpane6" runat="server" Title="Radslidingpane6" />
          <radspl:RadSlidingPane id="Radslidingpane7" runat="server" Title="Radslidingpane7" />
          <radspl:RadSlidingPane id="Radslidingpane8" runat="server" Title="Radslidingpane8" />
        </radspl:RadSlidingZone>
      </radspl:RadPane>
      <radspl:RadSplitBar id="Radsplitbar4" runat="server" />
      <radspl:RadPane id="Radpane2" runat="server">
        <radspl:RadSlidingZone id="Radslidingzone2" runat="server">
          <radspl:RadSlidingPane id="Radslidingpane9" runat="server" Title="Radslidingpane9" />
          <radspl:RadSlidingPane id="Radslidingpane10" runat="server" Title="Radslidingpane10" />
          <radspl:RadSlidingPane id="Radslidingpane11" runat="server" Title="Radslidingpane11" />
          <radspl:RadSlidingPane id="Radslidingpane12" runat="server" Title="Radslidingpane12" />
        </radspl:RadSlidingZone>
      </radspl:RadPane>
      <radspl:RadSplitBar id="Radsplitbar5" runat="server" />
      <radspl:RadPane id="Radpane3" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar6" runat="server" />
      <radspl:RadPane id="Radpane4" runat="server">
        <radspl:RadSlidingZone id="Radslidingzone3" runat="server">
          <radspl:RadSlidingPane id="Radslidingpane13" runat="server" Title="Radslidingpane13" />
          <radspl:RadSlidingPane id="Radslidingpane14" runat="server" Title="Radslidingpane14" />
          <radspl:RadSlidingPane id="Radslidingpane15" runat="server" Title="Radslidingpane15" />
          <radspl:RadSlidingPane id="Radslidingpane16" runat="server" Title="Radslidingpane16" />
        </radspl:RadSlidingZone>
      </radspl:RadPane>
    </radspl:RadSplitter>
  </radspl:RadPane>
  <radspl:RadSplitBar id="RadSplitBar2" runat="server" />
  <radspl:RadPane id="MiddlePane2" runat="server" />
  <radspl:RadSplitBar id="Radsplitbar3" runat="server" />
  <radspl:RadPane id="EndPane" runat="server" />
</radspl:RadSplitter>
</form>
<form id="Form2" runat="server" visible="false">
</form>
<form id="Form3" runat="server" visible="false">
</form>
</body>
</html>
