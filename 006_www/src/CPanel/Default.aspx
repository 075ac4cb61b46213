<%@ Page Language="C#" AutoEventWireup="false" Inherits="www._Default" %>
<!DOCTYPE html>
<html dir="rtl">
<head runat="server">
    <meta charset="utf-8" />
    <title>Control panel</title>
</head>
<body>
    <form id="form1" runat="server">
    <h1>Control panel</h1>
    <ul>
        <li><a href="News.aspx?id=0">News</a></li>
        <li><a href="Articals.aspx?id=0">Articals</a></li>
        <li><a href="Projects.aspx?id=0">Projects</a></li>
        <li><a href="outcry.aspx?id=0">outcry</a></li>
        <li><a href="Links.aspx">Links</a></li>
        <li><a href="../contact.aspx">contact</a></li>
        <li><a href="../comment.aspx?cid=1">comment</a></li>
        <li><a href="../ac.aspx">ac</a></li>
        <li><a href="../cm.aspx">cm</a></li>
        <li><a href="../TestUCTest.aspx">TestUCTest</a></li>
        <li><a href="../TestUCLinksByLinkCategoryID.aspx">TestUCLinksByLinkCategoryID</a></li>
        <li><a href="../UserControls/Show.aspx?lang=fa&amp;news=سرویس خبری فارسی&amp;articals=سرویس مقالات فارسی">Content user controls</a></li>
    </ul>
    </form>
</body>
</html>
