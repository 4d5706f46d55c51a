<%@ Page Language="C#" Inherits="SydeFen.UI.User.RegtersSave" %>
<!DOCTYPE html>
<html>
<head><title>注册</title></head>
<body>
<h1>注册</h1>
</body>
</html>
