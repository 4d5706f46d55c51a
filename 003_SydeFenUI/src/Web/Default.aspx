<%@ Page Language="C#" Inherits="SydeFen.UI.Web.Default" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/Control/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/Control/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head><title>首页</title></head>
<body>
<h1>首页</h1>
<uc:Header runat="server" />
<uc:Menu runat="server" />
</body>
</html>
