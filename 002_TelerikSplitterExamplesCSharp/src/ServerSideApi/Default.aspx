<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.ServerSideApi.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="RadSplitter1" runat="server">
  <radspl:RadPane id="Pane1" runat="server" />
  <radspl:RadSplitBar id="RadSplitbar1" runat="server" />
  <radspl:RadPane id="Pane2" runat="server" />
  <radspl:RadSplitBar id="Radsplitbar2" runat="server" />
  <radspl:RadPane id="Pane3" runat="server" />
</radspl:RadSplitter>
<asp:Button id="AddNewSplitBarAtEnd" runat="server" Text="AddNewSplitBarAtEnd" />
<asp:Button id="AddSplitBarAtStart" runat="server" Text="AddSplitBarAtStart" />
<asp:Button id="AddSplitBarAtPosition" runat="server" Text="AddSplitBarAtPosition" />
<asp:Button id="AddNewPaneAtEnd" runat="server" Text="AddNewPaneAtEnd" />
<asp:Button id="AddNewPaneAtStart" runat="server" Text="AddNewPaneAtStart" />
<asp:Button id="AddPaneAtPosition" runat="server" Text="AddPaneAtPosition" />
<asp:Button id="RemoveFirstPane" runat="server" Text="RemoveFirstPane" />
<asp:Button id="RemoveFirstSplitBar" runat="server" Text="RemoveFirstSplitBar" />
</form>
</body>
</html>
