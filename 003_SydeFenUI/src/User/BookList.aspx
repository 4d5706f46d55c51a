<%@ Page Language="C#" Inherits="SydeFen.UI.User.BookList" %>
<!DOCTYPE html>
<html>
<head><title>我的书架</title></head>
<body>
<h1>我的书架</h1>
<form runat="server">
<asp:Repeater ID="BookRepeater" runat="server">
<ItemTemplate><p><%# HttpUtility.HtmlEncode(Eval("booktitle")) %> <%# HttpUtility.HtmlEncode(Eval("bookauthor")) %> <%# HttpUtility.HtmlEncode(Eval("bookupdatetitle")) %></p></ItemTemplate>
</asp:Repeater>
<webdiyer:AspNetPager ID="AspNetPager" runat="server" OnPageChanged="AspNetPager_PageChanged" />
</form>
</body>
</html>
