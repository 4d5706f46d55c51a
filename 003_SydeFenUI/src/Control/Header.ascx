<%@ Control Language="C#" Inherits="SydeFen.UI.Control.Header" %>
<div class="header">小说站</div>
