<%@ Page Language="C#" Inherits="SydeFen.UI.Book.BookInfo" %>
<%@ Register TagPrefix="uc" TagName="BookMark" Src="~/Book/Control/BookMark.ascx" %>
<!DOCTYPE html>
<html>
<head><title>书籍信息</title></head>
<body>
<h1>书籍信息</h1>
<uc:BookMark runat="server" />
</body>
</html>
