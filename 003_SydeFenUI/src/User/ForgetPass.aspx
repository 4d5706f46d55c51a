<%@ Page Language="C#" Inherits="SydeFen.UI.User.ForgetPass" %>
<!DOCTYPE html>
<html>
<head><title>找回密码</title></head>
<body>
<h1>找回密码</h1>
</body>
</html>
