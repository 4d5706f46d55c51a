<%@ Page Language="C#" Inherits="SydeFen.UI.Book.ThreadDetail" %>
<!DOCTYPE html>
<html>
<head><title>书评详情</title></head>
<body>
<h1>书评详情</h1>
</body>
</html>
