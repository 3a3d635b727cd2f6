<%@ Page Language="C#" Inherits="Telerik.SplitterExamplesVBNET.test" %>
<%@ Register TagPrefix="radspl" Namespace="Telerik.WebControls" Assembly="SplitterControls" %>
<html>
<body>
<form id="form1" runat="server">
</form>
</body>
</html>
