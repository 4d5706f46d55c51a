<%@ Page Language="C#" Inherits="SydeFen.UI.User.Login" %>
<!DOCTYPE html>
<html>
<head><title>登录</title></head>
<body>
<h1>登录</h1>
</body>
</html>
