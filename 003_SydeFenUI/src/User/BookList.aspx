<%@ Page Language="C#" Inherits="SydeFen.UI.User.BookList" %>
<!DOCTYPE html>
<html>
<head><title>我的书架</title></head>
<body>
<h1>我的书架</h1>
<form runat="server">
<asp:Repeater ID="BookRepeater" runat="server">
<ItemTemplate><p><%# Eval("booktitle") %> <%# Eval("bookauthor") %> <%# Eval("bookupdatetitle") %></p></ItemTemplate>
</asp:Repeater>
<webdiyer:AspNetPager ID="AspNetPager" runat="server" OnPageChanged="AspNetPager_PageChanged" />
</form>
</body>
</html>
