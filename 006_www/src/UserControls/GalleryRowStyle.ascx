<%@ Control Language="C#" AutoEventWireup="false" Inherits="www.GalleryRowStyle" %>
<div dir="<asp:Literal ID="LiteralPageDirection" runat="server" />">
    <asp:ListView ID="ListView1" runat="server" DataSourceID="ObjectDataSource">
        <LayoutTemplate>
            <table>
                <tr>
                    <asp:PlaceHolder ID="itemPlaceholder" runat="server" />
                </tr>
            </table>
        </LayoutTemplate>
        <ItemTemplate>
            <td lang='<%# Lang() %>'>
                <asp:HyperLink ID="HyperLinkPhoto" runat="server" NavigateUrl='<%# Eval("ContentAttachmentID", "../LoadBinary.aspx?fileid={0}") %>' ImageUrl='<%# LoadPic((long)Eval("ContentAttachmentID")) %>' ToolTip='<%# Eval("Title") %>' /><br />
                <%# Eval("Title") %>
            </td>
        </ItemTemplate>
    </asp:ListView>
    <asp:DataPager ID="s" runat="server" PagedControlID="ListView1" PageSize="4">
        <Fields>
            <asp:NumericPagerField />
        </Fields>
    </asp:DataPager>
</div>
<asp:ObjectDataSource ID="ObjectDataSource" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentAttachmentsByContentIDStatus">
    <SelectParameters>
        <asp:ControlParameter Name="ContentID" ControlID="HiddenFieldContentID" PropertyName="Value" Type="Int64" DefaultValue="0" />
        <asp:Parameter Name="Status" Type="Boolean" DefaultValue="True" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:HiddenField ID="HiddenFieldLanguage" runat="server" />
<asp:HiddenField ID="HiddenFieldContentID" runat="server" />
