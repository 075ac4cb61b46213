<%@ Page Language="C#" AutoEventWireup="false" Inherits="www.WebForm1" %>
<%@ Register Src="CompleteNewsList.ascx" TagName="CompleteNewsList" TagPrefix="uc1" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <meta charset="utf-8" />
    <title>WebForm1</title>
</head>
<body>
    <form id="form1" runat="server">
    <uc1:CompleteNewsList ID="WebUserControl11" runat="server" language="fa" ServiceTile="سرویس خبری فارسی" ShowPic="True" ShowArchive="False" />
    </form>
</body>
</html>
