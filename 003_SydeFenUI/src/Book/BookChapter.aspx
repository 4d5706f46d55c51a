<%@ Page Language="C#" Inherits="SydeFen.UI.Book.BookChapter" %>
<!DOCTYPE html>
<html>
<head><title>章节列表</title></head>
<body>
<h1>章节列表</h1>
<form runat="server">
<asp:Repeater ID="ChapterRepeater" runat="server">
<ItemTemplate><p><%# HttpUtility.HtmlEncode(Eval("chaptertitle")) %> <%# HttpUtility.HtmlEncode(Eval("chaptertime")) %></p></ItemTemplate>
</asp:Repeater>
<webdiyer:AspNetPager ID="AspNetPager1" runat="server" OnPageChanged="AspNetPager1_PageChanged" />
</form>
</body>
</html>
