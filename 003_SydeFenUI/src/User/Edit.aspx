<%@ Page Language="C#" Inherits="SydeFen.UI.User.Edit" %>
<!DOCTYPE html>
<html>
<head><title>修改资料</title></head>
<body>
<h1>修改资料</h1>
</body>
</html>
