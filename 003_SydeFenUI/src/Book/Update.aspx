<%@ Page Language="C#" Inherits="SydeFen.UI.Book.Update" %>
<!DOCTYPE html>
<html>
<head><title>最近更新</title></head>
<body>
<h1>最近更新</h1>
<form runat="server">
<asp:Repeater ID="UpdateRepeater" runat="server">
<ItemTemplate><p><%# HttpUtility.HtmlEncode(Eval("booktitle")) %> <%# HttpUtility.HtmlEncode(Eval("bookauthor")) %> <%# HttpUtility.HtmlEncode(Eval("bookupdatetitle")) %> <%# HttpUtility.HtmlEncode(Eval("bookupdatetime")) %></p></ItemTemplate>
</asp:Repeater>
<webdiyer:AspNetPager ID="AspNetPager1" runat="server" OnPageChanged="AspNetPager1_PageChanged" />
</form>
</body>
</html>
