<%@ Page AutoEventWireup="false" Inherits="WebForm1" %>
<html>
<body>
    <form id="Form1" runat="server">
        <asp:Button id="Button1" runat="server" Text="Button"></asp:Button>
    </form>
</body>
</html>
