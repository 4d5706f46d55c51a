<%@ Page Language="C#" Inherits="SydeFen.UI.Book.BookTop" %>
<!DOCTYPE html>
<html>
<head><title>排行榜</title></head>
<body>
<h1>排行榜</h1>
</body>
</html>
