<%@ Page Language="C#" AutoEventWireup="false" Inherits="www.contact" %>
<!DOCTYPE html>
<html dir="rtl">
<head runat="server">
    <meta charset="utf-8" />
    <title>تماس با ما</title>
</head>
<body>
    <form id="form1" runat="server">
    <table>
        <tr>
            <td>نام :</td>
            <td><asp:TextBox ID="TextBox1" runat="server" MaxLength="200"></asp:TextBox></td>
        </tr>
        <tr>
            <td>نام خانوادگی :</td>
            <td><asp:TextBox ID="TextBox2" runat="server" MaxLength="200"></asp:TextBox></td>
        </tr>
        <tr>
            <td>پست الکترونیک :</td>
            <td><asp:TextBox ID="TextBox3" runat="server" MaxLength="150" dir="ltr"></asp:TextBox>
                <asp:RegularExpressionValidator ID="RegularExpressionValidator1" runat="server" ControlToValidate="TextBox3"
                    Display="Dynamic" ErrorMessage="پست الکترونیک معتبر نیست" ForeColor="Red"
                    ValidationExpression="\w+([-+.']\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*"></asp:RegularExpressionValidator></td>
        </tr>
        <tr>
            <td>متن :</td>
            <td><asp:TextBox ID="TextBox4" runat="server" TextMode="MultiLine" Rows="6" Columns="40"></asp:TextBox>
                <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="TextBox4"
                    Display="Dynamic" ErrorMessage="متن را وارد کنید" ForeColor="Red"></asp:RequiredFieldValidator></td>
        </tr>
        <tr>
            <td></td>
            <td><asp:Button ID="Button1" runat="server" Text="ارسال" /></td>
        </tr>
    </table>
    <asp:Label ID="Label1" runat="server" Visible="False"></asp:Label>
    </form>
</body>
</html>
