<%@ Page Language="C#" Inherits="SydeFen.UI.Book.CommendSave" %>
<!DOCTYPE html>
<html>
<head><title>推荐书籍</title></head>
<body>
<h1>推荐书籍</h1>
</body>
</html>
