<%@ Control Language="C#" AutoEventWireup="false" Inherits="www.SingleImage" %>
<table dir="<asp:Literal ID="LiteralPageDirection" runat="server" />">
    <tr>
        <td><asp:Label ID="LabelTopTitle" runat="server" CssClass='<%# TitleCSSx() %>' Visible='<%# TopLabelVisible() %>' /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image1" runat="server" /></td>
    </tr>
    <tr>
        <td><asp:Label ID="LabelBottomTitle" runat="server" CssClass='<%# TitleCSSx() %>' Visible='<%# BottomLabelVisible() %>' /></td>
    </tr>
    <tr>
        <td><asp:Label ID="LabelDescription" runat="server" Visible='<%# DescriptionVisible() %>' /></td>
    </tr>
</table>
<asp:HiddenField ID="HiddenFieldTableStyle" runat="server" />
<asp:HiddenField ID="HiddenFieldTitlePossision" runat="server" />
<asp:HiddenField ID="HiddenFieldTitleCSS" runat="server" />
<asp:HiddenField ID="HiddenFieldToolTip" runat="server" />
<asp:HiddenField ID="HiddenFieldTitle" runat="server" />
<asp:HiddenField ID="HiddenFieldlanguage" runat="server" />
