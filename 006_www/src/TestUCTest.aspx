<%@ Page Language="C#" AutoEventWireup="false" Inherits="www.TestUCTest" %>
<%@ Register Src="~/UserControls/LinksUserControl.ascx" TagName="LinksUserControl" TagPrefix="uc1" %>
<!DOCTYPE html>
<html dir="rtl">
<head runat="server">
    <meta charset="utf-8" />
    <title>TestUCTest</title>
</head>
<body>
    <form id="form1" runat="server">
    <uc1:LinksUserControl ID="LinksWebUserControl1" runat="server" ServiceName="پیوندها" Target="off" VisibleImage="true" Languge="fa" />
    </form>
</body>
</html>
