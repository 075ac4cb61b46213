<%@ Page Language="C#" AutoEventWireup="false" Inherits="www.cm" %>
<!DOCTYPE html>
<html dir="rtl">
<head runat="server">
    <meta charset="utf-8" />
    <title>نظرات</title>
</head>
<body>
    <form id="form1" runat="server">
    <asp:SqlDataSource ID="SqlDataSource1" runat="server" ConnectionString="<%$ ConnectionStrings:GARREBEXConnectionString %>"
        SelectCommand="SELECT c.CommentID, c.ContentID, c.Name, c.Text, c.InsertDate, t.Title FROM GARREBEX_ContentComments AS c INNER JOIN GARREBEX_Contents AS t ON t.ContentID = c.ContentID WHERE (c.Status = 1) ORDER BY c.InsertDate DESC">
    </asp:SqlDataSource>
    <asp:GridView ID="GridView1" runat="server" AutoGenerateColumns="False" DataKeyNames="CommentID" DataSourceID="SqlDataSource1">
        <Columns>
            <asp:BoundField DataField="Name" HeaderText="نام" />
            <asp:BoundField DataField="Text" HeaderText="نظر" />
            <asp:TemplateField HeaderText="تاریخ">
                <ItemTemplate><%# persianDate((DateTime)Eval("InsertDate")) %></ItemTemplate>
            </asp:TemplateField>
            <asp:TemplateField HeaderText="مطلب">
                <ItemTemplate>
                    <asp:HyperLink ID="HyperLink1" runat="server" NavigateUrl='<%# u((long)Eval("ContentID")) %>' Text='<%# Eval("Title") %>'></asp:HyperLink>
                </ItemTemplate>
            </asp:TemplateField>
        </Columns>
    </asp:GridView>
    </form>
</body>
</html>
