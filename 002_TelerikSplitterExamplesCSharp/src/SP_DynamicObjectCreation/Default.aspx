<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesCSharp.SP_DynamicObjectCreation.DefaultCS" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
<radspl:RadSplitter id="RadSplitter1" runat="server">
  <radspl:RadPane id="LeftPane" runat="server" />
  <radspl:RadSplitBar id="RadSplitbar1" runat="server" />
  <radspl:RadPane id="RightPane" runat="server" />
</radspl:RadSplitter>
<radspl:RadSplitter id="splitter1" runat="server" />
</form>
</body>
</html>
