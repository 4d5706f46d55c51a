<%@ Page Language="C#" Inherits="SydeFen.UI.Web.Error" %>
<!DOCTYPE html>
<html>
<head><title>出错了</title></head>
<body>
<h1>出错了</h1>
</body>
</html>
