<%@ Control Language="C#" AutoEventWireup="false" Inherits="www.LinkUserControl" %>
<div dir="<asp:Literal ID="PageLiteral" runat="server" />">
    <asp:ListView ID="LinkListView" runat="server" DataSourceID="ObjectDataSource1">
        <LayoutTemplate>
            <asp:PlaceHolder ID="itemPlaceholder" runat="server" />
        </LayoutTemplate>
        <ItemTemplate>
            <table class='<%# GetClassLine() %>'>
                <tr>
                    <asp:PlaceHolder ID="ImageColumn" runat="server"><td class='<%# GetClassCellImage() %>'><asp:Image ID="ImageLink" runat="server" ImageUrl='<%# showpic((long)Eval("LinkID")) %>' CssClass='<%# GetClassImage() %>' AlternateText='<%# Eval("Title") %>' /></td><td class='<%# GetClassCellBlank() %>'></td></asp:PlaceHolder>
                    <td class='<%# GetClassCellLast() %>'>
                        <asp:HyperLink ID="HyperLink" runat="server" NavigateUrl='<%# Eval("URL") %>' Target='<%# GetTarget() %>' CssClass='<%# GetClassTitle() %>' Text='<%# Eval("Title") %>' />
                        <asp:LinkButton ID="LinkButton" runat="server" CommandName="view" CommandArgument='<%# Eval("LinkID") %>' CssClass='<%# GetClassTitle() %>' Text='<%# Eval("Title") %>' />
                        <div class='<%# GetClassURL() %>'><%# Eval("URL") %></div>
                        <div class='<%# GetClassDescription() %>'><%# Eval("Description") %></div>
                    </td>
                </tr>
            </table>
        </ItemTemplate>
    </asp:ListView>
    <asp:DataPager ID="DataPager1" runat="server" PagedControlID="LinkListView" PageSize="10">
        <Fields>
            <asp:NumericPagerField />
        </Fields>
    </asp:DataPager>
</div>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="www.LinksBLL" SelectMethod="LinksByServiceName">
    <SelectParameters>
        <asp:ControlParameter Name="ServiceName" ControlID="ServiceNameHiddenField" PropertyName="Value" Type="String" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:HiddenField ID="ServiceNameHiddenField" runat="server" />
<asp:HiddenField ID="TargetHiddenField" runat="server" />
<asp:HiddenField ID="ClassDescriptionHiddenField" runat="server" />
<asp:HiddenField ID="ClassURLHiddenField" runat="server" />
<asp:HiddenField ID="ClassPictureHiddenField" runat="server" />
<asp:HiddenField ID="ClassLineHiddenField" runat="server" />
<asp:HiddenField ID="ClassTableHiddenField" runat="server" />
<asp:HiddenField ID="ClassCellImageHiddenField" runat="server" />
<asp:HiddenField ID="ClassCellCenterHiddenField" runat="server" />
<asp:HiddenField ID="ClassCellLastHiddenField" runat="server" />
<asp:HiddenField ID="ClassTitleHiddenField" runat="server" />
<asp:HiddenField ID="LanguageHiddenField" runat="server" />
<asp:HiddenField ID="LinkIDHiddenField" runat="server" />
<asp:HiddenField ID="ShowImageHiddenField" runat="server" />
<asp:HiddenField ID="URLHiddenField" runat="server" />
