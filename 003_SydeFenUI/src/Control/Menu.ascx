<%@ Control Language="C#" Inherits="SydeFen.UI.Control.Menu" %>
<div class="menu"><a href="/Web/Default.aspx">首页</a> <a href="/News/NewsList.aspx">新闻</a> <a href="/Book/Update.aspx">最近更新</a> <a href="/Book/BookTop.aspx">排行榜</a> <a href="/Book/BookSearch.aspx">搜索</a></div>
