<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.InitialSize.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="RadSplitter1" runat="server" Orientation="Horizontal">
  <radspl:RadPane id="RadPane1" runat="server">
    <radspl:RadSplitter id="Radsplitter2" runat="server">
      <radspl:RadPane id="Radpane4" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar3" runat="server" />
      <radspl:RadPane id="Radpane5" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar4" runat="server" />
      <radspl:RadPane id="Radpane6" runat="server" />
    </radspl:RadSplitter>
    <radspl:RadSplitter id="Radsplitter5" runat="server">
      <radspl:RadPane id="Radpane13" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar9" runat="server" />
      <radspl:RadPane id="Radpane14" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar10" runat="server" />
      <radspl:RadPane id="Radpane15" runat="server" />
    </radspl:RadSplitter>
    <radspl:RadSplitter id="Radsplitter3" runat="server">
      <radspl:RadPane id="Radpane7" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar5" runat="server" />
      <radspl:RadPane id="Radpane8" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar6" runat="server" />
      <radspl:RadPane id="Radpane9" runat="server" />
    </radspl:RadSplitter>
  </radspl:RadPane>
  <radspl:RadSplitBar id="RadSplitbar1" runat="server" />
  <radspl:RadPane id="RadPane2" runat="server">
    <radspl:RadSplitter id="Radsplitter4" runat="server">
      <radspl:RadPane id="Radpane10" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar7" runat="server" />
      <radspl:RadPane id="Radpane11" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar8" runat="server" />
      <radspl:RadPane id="Radpane12" runat="server" />
    </radspl:RadSplitter>
    <radspl:RadSplitter id="Radsplitter6" runat="server">
      <radspl:RadPane id="Radpane16" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar11" runat="server" />
      <radspl:RadPane id="Radpane17" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar12" runat="server" />
      <radspl:RadPane id="Radpane18" runat="server" />
    </radspl:RadSplitter>
  </radspl:RadPane>
  <radspl:RadSplitBar id="RadSplitbar2" runat="server" />
  <radspl:RadPane id="Radpane3" runat="server">
    <radspl:RadSplitter id="Radsplitter7" runat="server">
      <radspl:RadPane id="Radpane19" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar13" runat="server" />
      <radspl:RadPane id="Radpane20" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar14" runat="server" />
      <radspl:RadPane id="Radpane21" runat="server" />
    </radspl:RadSplitter>
    <radspl:RadSplitter id="Radsplitter8" runat="server">
      <radspl:RadPane id="Radpane22" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar15" runat="server" />
      <radspl:RadPane id="Radpane23" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar16" runat="server" />
      <radspl:RadPane id="Radpane24" runat="server" />
    </radspl:RadSplitter>
    <radspl:RadSplitter id="Radsplitter9" runat="server">
      <radspl:RadPane id="Radpane25" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar17" runat="server" />
      <radspl:RadPane id="Radpane26" runat="server" />
      <radspl:RadSplitBar id="Radsplitbar18" runat="server" />
      <radspl:RadPane id="Radpane27" runat="server" />
    </radspl:RadSplitter>
  </radspl:RadPane>
</radspl:RadSplitter>
</form>
</body>
</html>
