<%@ Page Language="C#" Inherits="SydeFen.UI.Book.BookSearch" %>
<!DOCTYPE html>
<html>
<head><title>搜索</title></head>
<body>
<h1>搜索</h1>
<form runat="server">
<asp:Literal ID="Message" runat="server" />
<asp:Repeater ID="SearchRepeater" runat="server">
<ItemTemplate><p><%# HttpUtility.HtmlEncode(Eval("booktitle")) %> <%# HttpUtility.HtmlEncode(Eval("bookauthor")) %></p></ItemTemplate>
</asp:Repeater>
<webdiyer:AspNetPager ID="AspNetPager1" runat="server" OnPageChanged="AspNetPager1_PageChanged" />
</form>
</body>
</html>
