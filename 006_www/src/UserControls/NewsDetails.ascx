<%@ Control Language="C#" AutoEventWireup="false" Inherits="www.NewsDetails" %>
<div dir="<asp:Literal ID="LiteralPageDirection" runat="server" />">
    <asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSourceNewsID" AutoGenerateColumns="False" ShowHeader="False" GridLines="None">
        <Columns>
            <asp:TemplateField>
                <ItemTemplate>
                    <div class='<%# CSSTitle() %>'><%# Eval("Title") %></div>
                    <asp:Image ID="ImageNews" runat="server" ImageUrl='<%# ImageUrl((long)Eval("ContentID")) %>' CssClass='<%# ImageCSS2() %>' Visible='<%# PictureShow() %>' AlternateText='<%# Eval("Title") %>' />
                    <div class='<%# CSSBrif() %>'><%# Detail((string)Eval("Detail")) %></div>
                    <%# Hr() %>
                </ItemTemplate>
            </asp:TemplateField>
        </Columns>
    </asp:GridView>
    <asp:ListView ID="ListView1" runat="server" DataSourceID="ObjectDataSourceAttachments">
        <LayoutTemplate>
            <asp:PlaceHolder ID="itemPlaceholder" runat="server" />
        </LayoutTemplate>
        <ItemTemplate>
            <div>
                <asp:HyperLink ID="HyperLinkAttachment" runat="server" NavigateUrl='<%# Eval("ContentAttachmentID", "../LoadBinary.aspx?fileid={0}") %>' CssClass='<%# CSSTitle() %>'>
                    <asp:Image ID="ImageAttachment" runat="server" ImageUrl='<%# ImageUrlx((long)Eval("ContentAttachmentID")) %>' AlternateText='<%# Eval("Title") %>' /><br />
                    <%# Eval("Title") %>
                </asp:HyperLink>
                <div class='<%# CSSBrif() %>'><%# Eval("Description") %></div>
            </div>
        </ItemTemplate>
    </asp:ListView>
    <asp:DataPager ID="DataPager" runat="server" PagedControlID="ListView1" PageSize="5">
        <Fields>
            <asp:NumericPagerField />
        </Fields>
    </asp:DataPager>
</div>
<asp:ObjectDataSource ID="ObjectDataSourceNewsID" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentsByContentIDStatus">
    <SelectParameters>
        <asp:ControlParameter Name="ContentID" ControlID="HiddenFieldNewsID" PropertyName="Value" Type="Int64" DefaultValue="0" />
        <asp:Parameter Name="Status" Type="Boolean" DefaultValue="True" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSourceAttachments" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentAttachmentsByContentIDStatus">
    <SelectParameters>
        <asp:ControlParameter Name="ContentID" ControlID="HiddenFieldNewsID" PropertyName="Value" Type="Int64" DefaultValue="0" />
        <asp:Parameter Name="Status" Type="Boolean" DefaultValue="True" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:HiddenField ID="HiddenFieldlanguage" runat="server" />
<asp:HiddenField ID="HiddenFieldNewsTitleCSS" runat="server" />
<asp:HiddenField ID="HiddenFieldNewsBrifCSS" runat="server" />
<asp:HiddenField ID="HiddenFieldLineCSS" runat="server" />
<asp:HiddenField ID="HiddenFieldNewsMainPicCSS" runat="server" />
<asp:HiddenField ID="HiddenFieldNewsID" runat="server" />
<asp:HiddenField ID="HiddenFieldShowPic" runat="server" />
<asp:HiddenField ID="HiddenFieldNextImg" runat="server" />
<asp:HiddenField ID="HiddenFieldLastImg" runat="server" />
<asp:HiddenField ID="HiddenFieldProvImg" runat="server" />
<asp:HiddenField ID="HiddenFieldFirstImg" runat="server" />
<asp:HiddenField ID="HiddenFieldNewsCategoryID" runat="server" />
