<%@ Page Language="C#" Inherits="SydeFen.UI.Book.BookTran" %>
<!DOCTYPE html>
<html>
<head><title>书籍跳转</title></head>
<body>
<h1>书籍跳转</h1>
</body>
</html>
