<%@ Page Language="C#" Inherits="SydeFen.UI.User.BookMarkCookies" %>
<!DOCTYPE html>
<html>
<head><title>书签</title></head>
<body>
<h1>书签</h1>
</body>
</html>
