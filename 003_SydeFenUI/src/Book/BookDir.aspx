<%@ Page Language="C#" Inherits="SydeFen.UI.Book.BookDir" %>
<!DOCTYPE html>
<html>
<head><title>书籍目录</title></head>
<body>
<h1>书籍目录</h1>
</body>
</html>
