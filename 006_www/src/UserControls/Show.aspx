<%@ Page Language="C#" AutoEventWireup="false" Inherits="www.Show" %>
<%@ Register Src="NewsByCategoryID.ascx" TagName="NewsByCategoryID" TagPrefix="uc" %>
<%@ Register Src="CompleteNewsList.ascx" TagName="CompleteNewsList" TagPrefix="uc" %>
<%@ Register Src="NewsDetails.ascx" TagName="NewsDetails" TagPrefix="uc" %>
<%@ Register Src="ArticalsByCategoryID.ascx" TagName="ArticalsByCategoryID" TagPrefix="uc" %>
<%@ Register Src="CompleteArticals.ascx" TagName="CompleteArticals" TagPrefix="uc" %>
<%@ Register Src="ArticalDetails.ascx" TagName="ArticalDetails" TagPrefix="uc" %>
<%@ Register Src="SingleImage.ascx" TagName="SingleImage" TagPrefix="uc" %>
<%@ Register Src="GalleryRowStyle.ascx" TagName="GalleryRowStyle" TagPrefix="uc" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <meta charset="utf-8" />
    <title>Content user controls</title>
</head>
<body>
    <form id="form1" runat="server">
    <h2>NewsByCategoryID</h2>
    <uc:NewsByCategoryID ID="NewsByCategoryID1" runat="server" ShowPic="True" ShowArchive="False" />
    <h2>CompleteNewsList</h2>
    <uc:CompleteNewsList ID="CompleteNewsList1" runat="server" ShowPic="True" ShowArchive="False" />
    <h2>NewsDetails</h2>
    <uc:NewsDetails ID="NewsDetails1" runat="server" ShowPic="True" />
    <h2>SingleImage</h2>
    <uc:SingleImage ID="SingleImage1" runat="server" ToolTipMod="SingleShow" />
    <h2>GalleryRowStyle</h2>
    <uc:GalleryRowStyle ID="GalleryRowStyle1" runat="server" />
    <h2>ArticalsByCategoryID</h2>
    <uc:ArticalsByCategoryID ID="ArticalsByCategoryID1" runat="server" ShowPic="True" />
    <h2>CompleteArticals</h2>
    <uc:CompleteArticals ID="CompleteArticals1" runat="server" ShowPic="True" />
    <h2>ArticalDetails</h2>
    <uc:ArticalDetails ID="ArticalDetails1" runat="server" ShowPic="True" />
    </form>
</body>
</html>
