<%@ Page Language="C#" AutoEventWireup="false" Inherits="www.TestUCLinksByLinkCategoryID" %>
<%@ Register Src="~/UserControls/LinksByLinkCategoryIDUserControl.ascx" TagName="LinksByLinkCategoryIDUserControl" TagPrefix="uc1" %>
<!DOCTYPE html>
<html dir="rtl">
<head runat="server">
    <meta charset="utf-8" />
    <title>TestUCLinksByLinkCategoryID</title>
</head>
<body>
    <form id="form1" runat="server">
    <uc1:LinksByLinkCategoryIDUserControl ID="LinksByLinkCategoryIDUserControl1" runat="server" LinkCategoryID="1000" Target="_blank" VisibleImage="true" Languge="fa" />
    </form>
</body>
</html>
