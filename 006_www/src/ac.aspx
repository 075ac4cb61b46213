<%@ Page Language="C#" AutoEventWireup="false" Inherits="www.ac" %>
<!DOCTYPE html>
<html dir="rtl">
<head runat="server">
    <meta charset="utf-8" />
    <title>تایید نظرات</title>
</head>
<body>
    <form id="form1" runat="server">
    <asp:ScriptManager ID="ScriptManager1" runat="server"></asp:ScriptManager>
    <asp:SqlDataSource ID="SqlDataSource1" runat="server" ConnectionString="<%$ ConnectionStrings:GARREBEXConnectionString %>"
        SelectCommand="SELECT CommentID, ContentID, Name, Email, WebPage, Text, InsertDate, Status FROM GARREBEX_ContentComments ORDER BY CommentID DESC">
    </asp:SqlDataSource>
    <asp:UpdatePanel ID="UpdatePanel1" runat="server">
        <ContentTemplate>
            <asp:GridView ID="GridView1" runat="server" AutoGenerateColumns="False" DataKeyNames="CommentID" DataSourceID="SqlDataSource1">
                <Columns>
                    <asp:TemplateField HeaderText="مطلب">
                        <ItemTemplate><%# cid((long)Eval("ContentID")) %></ItemTemplate>
                    </asp:TemplateField>
                    <asp:BoundField DataField="Name" HeaderText="نام" />
                    <asp:BoundField DataField="Email" HeaderText="پست الکترونیک" />
                    <asp:BoundField DataField="WebPage" HeaderText="وب سایت" />
                    <asp:BoundField DataField="Text" HeaderText="نظر" />
                    <asp:BoundField DataField="InsertDate" HeaderText="تاریخ" />
                    <asp:CheckBoxField DataField="Status" HeaderText="تایید شده" />
                    <asp:TemplateField>
                        <ItemTemplate>
                            <asp:LinkButton ID="LinkButton1" runat="server" CommandName="tick" CommandArgument='<%# Eval("CommentID") %>'>تایید</asp:LinkButton>
                        </ItemTemplate>
                    </asp:TemplateField>
                </Columns>
            </asp:GridView>
        </ContentTemplate>
    </asp:UpdatePanel>
    </form>
</body>
</html>
