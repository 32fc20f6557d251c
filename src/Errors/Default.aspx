<%@ Page AutoEventWireup="false" CodeBehind="Default.aspx.vb" Inherits="Errors_Default" %>
<html>
<body>
    <asp:Label ID="Label1" runat="server" Text="An error has occurred." /><br />
    <asp:Label ID="Label2" runat="server" />
</body>
</html>
