<%@ Control Language="C#" AutoEventWireup="false" Inherits="www.ArticalsByCategoryID" %>
<div dir="<asp:Literal ID="LiteralPageDirection" runat="server" />">
    <asp:ListView ID="ListView1" runat="server" DataSourceID="ObjectDataSourceComplateNewsList">
        <LayoutTemplate>
            <asp:PlaceHolder ID="itemPlaceholder" runat="server" />
        </LayoutTemplate>
        <ItemTemplate>
            <div>
                <asp:Image ID="ImageArtical" runat="server" ImageUrl='<%# ImageUrl((long)Eval("ContentID")) %>' CssClass='<%# ImageCSS2() %>' Visible='<%# PictureShow() %>' AlternateText='<%# Eval("Title") %>' />
                <asp:LinkButton ID="LinkButtonTitle" runat="server" CommandName="Click" CommandArgument='<%# Eval("ContentID") %>' CssClass='<%# CSSTitle() %>' Text='<%# Eval("Title") %>' />
                <div class='<%# CSSBrif() %>'><%# Detail((string)Eval("Detail")) %></div>
                <asp:LinkButton ID="LinkButtonMore" runat="server" CommandName="Click" CommandArgument='<%# Eval("ContentID") %>' CssClass='<%# MoreHyperLinkCSS %>' Text='<%# More() %>' />
            </div>
            <%# Hr() %>
        </ItemTemplate>
    </asp:ListView>
    <asp:DataPager ID="DataPager" runat="server" PagedControlID="ListView1" PageSize="5">
        <Fields>
            <asp:NumericPagerField />
        </Fields>
    </asp:DataPager>
</div>
<asp:ObjectDataSource ID="ObjectDataSourceComplateNewsList" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentsByContentServiceTitleANDOwnersignatureANDCategoryID">
    <SelectParameters>
        <asp:Parameter Name="Ownersignature" Type="String" DefaultValue="articals" />
        <asp:ControlParameter Name="Title" ControlID="HiddenFieldSeviceName" PropertyName="Value" Type="String" />
        <asp:ControlParameter Name="CategoryID" ControlID="HiddenFieldNewsCategoryID" PropertyName="Value" Type="Int64" DefaultValue="0" />
        <asp:Parameter Name="archived" Type="Boolean" DefaultValue="False" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:HiddenField ID="HiddenFieldlanguage" runat="server" />
<asp:HiddenField ID="HiddenFieldSeviceName" runat="server" />
<asp:HiddenField ID="HiddenFieldNewsTitleCSS" runat="server" />
<asp:HiddenField ID="HiddenFieldNewsBrifCSS" runat="server" />
<asp:HiddenField ID="HiddenFieldMoreHyperLinkCSS" runat="server" />
<asp:HiddenField ID="HiddenFieldLineCSS" runat="server" />
<asp:HiddenField ID="HiddenFieldNewsMainPicCSS" runat="server" />
<asp:HiddenField ID="HiddenFieldNewsID" runat="server" />
<asp:HiddenField ID="HiddenFieldShowPic" runat="server" />
<asp:HiddenField ID="HiddenFieldNewsCategoryID" runat="server" />
