<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.DynamicObjectCreation.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="splitter1" runat="server">
  <radspl:RadPane id="pane1" runat="server" />
</radspl:RadSplitter>
<asp:Button id="Button1" runat="server" Text="Button1" />
<asp:Panel id="SplitterHolder" runat="server" />
</form>
</body>
</html>
