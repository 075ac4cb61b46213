<%@ Page Language="C#" AutoEventWireup="false" Inherits="www.comment" %>
<!DOCTYPE html>
<html dir="rtl">
<head runat="server">
    <meta charset="utf-8" />
    <title>نظرات</title>
</head>
<body>
    <form id="form1" runat="server">
    <asp:SqlDataSource ID="SqlDataSource1" runat="server" ConnectionString="<%$ ConnectionStrings:GARREBEXConnectionString %>"
        SelectCommand="SELECT CommentID, Text, InsertDate FROM GARREBEX_ContentComments WHERE (ContentID = @ContentID) AND (Status = 1) ORDER BY InsertDate">
        <SelectParameters>
            <asp:QueryStringParameter Name="ContentID" QueryStringField="cid" />
        </SelectParameters>
    </asp:SqlDataSource>
    <asp:GridView ID="GridView1" runat="server" AutoGenerateColumns="False" DataKeyNames="CommentID" DataSourceID="SqlDataSource1"
        ShowHeader="False" GridLines="None">
        <Columns>
            <asp:TemplateField>
                <ItemTemplate>
                    <div><%# Name((long)Eval("CommentID")) %> - <%# PersianDate((DateTime)Eval("InsertDate")) %> <%# PersianTime((DateTime)Eval("InsertDate")) %></div>
                    <p><%# Eval("Text") %></p>
                </ItemTemplate>
            </asp:TemplateField>
        </Columns>
    </asp:GridView>
    <table>
        <tr>
            <td>نام :</td>
            <td><asp:TextBox ID="TextBox1" runat="server" MaxLength="500"></asp:TextBox>
                <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="TextBox1"
                    Display="Dynamic" ErrorMessage="نام را وارد کنید" ForeColor="Red"></asp:RequiredFieldValidator></td>
        </tr>
        <tr>
            <td>پست الکترونیک :</td>
            <td><asp:TextBox ID="TextBox2" runat="server" MaxLength="150" dir="ltr"></asp:TextBox>
                <asp:RegularExpressionValidator ID="RegularExpressionValidator1" runat="server" ControlToValidate="TextBox2"
                    Display="Dynamic" ErrorMessage="پست الکترونیک معتبر نیست" ForeColor="Red"
                    ValidationExpression="\w+([-+.']\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*"></asp:RegularExpressionValidator></td>
        </tr>
        <tr>
            <td>وب سایت :</td>
            <td><asp:TextBox ID="TextBox3" runat="server" dir="ltr"></asp:TextBox></td>
        </tr>
        <tr>
            <td>نظر :</td>
            <td><asp:TextBox ID="TextBox4" runat="server" TextMode="MultiLine" Rows="6" Columns="40"></asp:TextBox></td>
        </tr>
        <tr>
            <td></td>
            <td><asp:Button ID="Button1" runat="server" Text="ارسال نظر" /></td>
        </tr>
    </table>
    <asp:Label ID="Label5" runat="server" Visible="False"></asp:Label>
    </form>
</body>
</html>
