<%@ Page Language="C#" Inherits="SydeFen.UI.Book.BookHeader" %>
<!DOCTYPE html>
<html>
<head><title>书籍</title></head>
<body>
<h1>书籍</h1>
</body>
</html>
