<%@ Control Language="C#" Inherits="SydeFen.UI.Book.Control.BookMark" %>
<div class="bookmark">书签</div>
