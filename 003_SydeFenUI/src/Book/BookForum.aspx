<%@ Page Language="C#" Inherits="SydeFen.UI.Book.BookForum" %>
<!DOCTYPE html>
<html>
<head><title>书评</title></head>
<body>
<h1>书评</h1>
<form runat="server">
<asp:Repeater ID="ForumRepeater" runat="server">
<ItemTemplate><p><%# HttpUtility.HtmlEncode(Eval("username")) %> <%# HttpUtility.HtmlEncode(Eval("bookcomment")) %> <%# HttpUtility.HtmlEncode(Eval("bookcommenttime")) %></p></ItemTemplate>
</asp:Repeater>
<webdiyer:AspNetPager ID="AspNetPager1" runat="server" OnPageChanged="AspNetPager1_PageChanged" />
</form>
</body>
</html>
