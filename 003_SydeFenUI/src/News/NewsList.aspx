<%@ Page Language="C#" Inherits="SydeFen.UI.News.NewsList" %>
<!DOCTYPE html>
<html>
<head><title>新闻列表</title></head>
<body>
<h1>新闻列表</h1>
<form runat="server">
<asp:Repeater ID="NewsRepeater" runat="server">
<ItemTemplate><p><%# HttpUtility.HtmlEncode(Eval("newstitle")) %> <%# HttpUtility.HtmlEncode(Eval("newstime")) %></p></ItemTemplate>
</asp:Repeater>
<webdiyer:AspNetPager ID="AspNetPager" runat="server" OnPageChanged="AspNetPager_PageChanged" />
</form>
</body>
</html>
