<%@ Page Language="C#" Inherits="SydeFen.UI.News.NewsText" %>
<!DOCTYPE html>
<html>
<head><title>新闻</title></head>
<body>
<h1>新闻</h1>
</body>
</html>
