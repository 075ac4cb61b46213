<%@ Page Language="C#" AutoEventWireup="false" Inherits="www.Links" %>
<%@ Register Assembly="Stubs" Namespace="AjaxControlToolkit.HTMLEditor" TagPrefix="cc1" %>
<!DOCTYPE html>
<html dir="rtl">
<head runat="server">
    <meta charset="utf-8" />
    <title>مدیریت پیوندها</title>
</head>
<body>
    <form id="form1" runat="server">
    <asp:ScriptManager ID="ScriptManager2" runat="server" />
    <table>
        <tr>
            <td valign="top"><asp:TreeView ID="Tree" runat="server" /></td>
            <td valign="top">
    <asp:MultiView ID="MultiView1" runat="server">
        <asp:View ID="View1" runat="server">
            <h2>گروه های پیوند</h2>
            <table>
                <tr>
                    <td>نام گروه</td>
                    <td><asp:TextBox ID="TxtGroupName" runat="server" />
                        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="TxtGroupName" ValidationGroup="Category" ErrorMessage="نام گروه را وارد کنید" />
                        <asp:Label ID="LabelDublicateCategoryName" runat="server" Visible="false" EnableViewState="false" Text="این نام گروه تکراری است" /></td>
                </tr>
                <tr>
                    <td>سرویس</td>
                    <td><asp:DropDownList ID="ListServiceName" runat="server" AutoPostBack="true" DataSourceID="Service1" DataTextField="ServiceName" DataValueField="LinkServiceID" /></td>
                </tr>
                <tr>
                    <td>گروه والد</td>
                    <td><asp:DropDownList ID="ListCatagoryName" runat="server" /></td>
                </tr>
                <tr>
                    <td>ترتیب</td>
                    <td><asp:TextBox ID="TxtCategoryCustomOrder" runat="server" Text="0" />
                        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="TxtCategoryCustomOrder" ValidationGroup="Category" ErrorMessage="ترتیب را وارد کنید" />
                        <asp:CompareValidator ID="CompareValidator2" runat="server" ControlToValidate="TxtCategoryCustomOrder" ValidationGroup="Category" Operator="DataTypeCheck" Type="Integer" ErrorMessage="ترتیب باید عدد باشد" /></td>
                </tr>
                <tr>
                    <td>وضعیت</td>
                    <td><asp:RadioButtonList ID="RadioButtonListLinkCategory" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="1" Selected="True">فعال</asp:ListItem>
                            <asp:ListItem Value="0">غیرفعال</asp:ListItem>
                        </asp:RadioButtonList></td>
                </tr>
                <tr>
                    <td>توضیحات</td>
                    <td><cc1:Editor ID="Editor1" runat="server" /></td>
                </tr>
                <tr>
                    <td></td>
                    <td><asp:Label ID="LabelSuccessLinkCategory" runat="server" Visible="false" EnableViewState="false" Text="عملیات با موفقیت انجام شد" />
                        <asp:Label ID="LabelFailedLinkCategory" runat="server" Visible="false" EnableViewState="false" Text="عملیات انجام نشد" /></td>
                </tr>
                <tr>
                    <td></td>
                    <td><asp:Button ID="BtnAction" runat="server" Text="  ثبت  " ValidationGroup="Category" />
                        <asp:Button ID="BtnCancelCategory" runat="server" Text="انصراف" CausesValidation="false" /></td>
                </tr>
            </table>
            <asp:HiddenField ID="HiddenFieldOperator" runat="server" Value="Insert" />
            <asp:HiddenField ID="HiddenFieldTitle" runat="server" />
            <asp:HiddenField ID="HiddenFieldCategoryID" runat="server" />
            <asp:ObjectDataSource ID="Service1" runat="server" TypeName="www.LinksBLL" SelectMethod="LinkServices" />
            <asp:ObjectDataSource ID="objCategory1" runat="server" TypeName="www.LinksBLL" SelectMethod="LinkCategoriesByServiceID">
                <SelectParameters>
                    <asp:ControlParameter Name="LinkServiceID" ControlID="ListServiceName" PropertyName="SelectedValue" Type="Int64" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:ObjectDataSource ID="GridviewCategory" runat="server" TypeName="www.LinksBLL" SelectMethod="LinkCategoriesByServiceID">
                <SelectParameters>
                    <asp:ControlParameter Name="LinkServiceID" ControlID="ListServiceName" PropertyName="SelectedValue" Type="Int64" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:GridView ID="GridViewLinkCategories" runat="server" DataSourceID="GridviewCategory" AutoGenerateColumns="false">
                <Columns>
                    <asp:TemplateField>
                        <ItemTemplate>
                            <asp:CheckBox ID="ChCategorySelected" runat="server" />
                            <asp:HiddenField ID="HiddenFieldCategoryID" runat="server" Value='<%# Eval("LinkCategoryID") %>' />
                        </ItemTemplate>
                    </asp:TemplateField>
                    <asp:TemplateField HeaderText="نام گروه"><ItemTemplate><%# Eval("Title") %></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="گروه والد"><ItemTemplate><%# GroupName(Eval("ParentID")) %></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="سرویس"><ItemTemplate><%# ServiceName(Eval("LinkServiceID")) %></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="وضعیت">
                        <ItemTemplate>
                            <asp:LinkButton ID="LinkButtonStatus" runat="server" CommandName="ChangeStatus" CommandArgument='<%# Eval("LinkCategoryID") %>' CausesValidation="false"><img src='<%# ActivePassive((bool)Eval("Status")) %>' alt='<%# Activation(Eval("Status")) %>' /></asp:LinkButton>
                        </ItemTemplate>
                    </asp:TemplateField>
                    <asp:TemplateField>
                        <ItemTemplate>
                            <asp:LinkButton ID="LinkButtonEdit" runat="server" CommandName="LoadLinkCategories" CommandArgument='<%# Eval("LinkCategoryID") %>' CausesValidation="false" Text="ویرایش" />
                            <asp:LinkButton ID="LinkButtonDeleteRow" runat="server" CommandName="DeleteLinkCategories" CommandArgument='<%# Eval("LinkCategoryID") %>' CausesValidation="false" Text="حذف" />
                        </ItemTemplate>
                    </asp:TemplateField>
                </Columns>
            </asp:GridView>
            <table id="CategorySelectedMenu" runat="server">
                <tr>
                    <td><asp:LinkButton ID="LinkButtonAllSelected" runat="server" CausesValidation="false" Text="انتخاب همه" /></td>
                    <td><asp:LinkButton ID="LinkButtonNoneSelected" runat="server" CausesValidation="false" Text="هیچکدام" /></td>
                    <td><asp:LinkButton ID="LinkButtonDelete" runat="server" CausesValidation="false" Text="حذف انتخاب شده ها" /></td>
                </tr>
            </table>
        </asp:View>
        <asp:View ID="View2" runat="server">
            <h2>پیوندها</h2>
            <table>
                <tr>
                    <td>عنوان</td>
                    <td><asp:TextBox ID="TextBoxLinkTitle" runat="server" />
                        <asp:RequiredFieldValidator ID="RequiredFieldValidator5" runat="server" ControlToValidate="TextBoxLinkTitle" ValidationGroup="Link" ErrorMessage="عنوان را وارد کنید" />
                        <asp:Label ID="LabelLinkTitleDublicate" runat="server" Visible="false" EnableViewState="false" Text="این عنوان تکراری است" /></td>
                </tr>
                <tr>
                    <td>آدرس http://</td>
                    <td><asp:TextBox ID="TextBoxURL" runat="server" />
                        <asp:RequiredFieldValidator ID="RequiredFieldValidator7" runat="server" ControlToValidate="TextBoxURL" ValidationGroup="Link" ErrorMessage="آدرس را وارد کنید" /></td>
                </tr>
                <tr>
                    <td>تصویر کوچک</td>
                    <td><asp:FileUpload ID="FileUploadurlThumImage" runat="server" /></td>
                </tr>
                <tr>
                    <td>سرویس</td>
                    <td><asp:DropDownList ID="DropDownListUrlServiceName" runat="server" AutoPostBack="true" DataSourceID="ObjectDataSourceServiceNameGroup" DataTextField="ServiceName" DataValueField="LinkServiceID" /></td>
                </tr>
                <tr>
                    <td>گروه</td>
                    <td><asp:DropDownList ID="DropDownListUrlGroup" runat="server" AutoPostBack="true" DataSourceID="ObjectDataSourceCategoryNameGroup" DataTextField="Title" DataValueField="LinkCategoryID" /></td>
                </tr>
                <tr>
                    <td>ترتیب</td>
                    <td><asp:TextBox ID="TextBoxURLCustomOrder" runat="server" Text="0" />
                        <asp:RequiredFieldValidator ID="RequiredFieldValidator6" runat="server" ControlToValidate="TextBoxURLCustomOrder" ValidationGroup="Link" ErrorMessage="ترتیب را وارد کنید" />
                        <asp:CompareValidator ID="CompareValidator3" runat="server" ControlToValidate="TextBoxURLCustomOrder" ValidationGroup="Link" Operator="DataTypeCheck" Type="Integer" ErrorMessage="ترتیب باید عدد باشد" /></td>
                </tr>
                <tr>
                    <td>وضعیت</td>
                    <td><asp:RadioButtonList ID="RadioButtonListUrlActivate" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="1" Selected="True">فعال</asp:ListItem>
                            <asp:ListItem Value="0">غیرفعال</asp:ListItem>
                        </asp:RadioButtonList></td>
                </tr>
                <tr>
                    <td>توضیحات</td>
                    <td><asp:TextBox ID="EditorAttachmentDetailx" runat="server" TextMode="MultiLine" /></td>
                </tr>
                <tr>
                    <td></td>
                    <td><asp:Label ID="LabelUrlSuccess" runat="server" Visible="false" EnableViewState="false" Text="عملیات با موفقیت انجام شد" />
                        <asp:Label ID="LabelUrlFaild" runat="server" Visible="false" EnableViewState="false" Text="عملیات انجام نشد" /></td>
                </tr>
                <tr>
                    <td></td>
                    <td><asp:Button ID="BtnOperation" runat="server" Text="  ثبت  " ValidationGroup="Link" />
                        <asp:Button ID="BtnCancelLink" runat="server" Text="انصراف" CausesValidation="false" /></td>
                </tr>
            </table>
            <asp:HiddenField ID="HiddenFieldoperation" runat="server" Value="Insert" />
            <asp:HiddenField ID="ImageHiddenField" runat="server" />
            <asp:HiddenField ID="HiddenFieldLinkTitle" runat="server" />
            <asp:HiddenField ID="HiddenLinkID" runat="server" />
            <asp:ObjectDataSource ID="ObjectDataSourceServiceNameGroup" runat="server" TypeName="www.LinksBLL" SelectMethod="LinkServices" />
            <asp:ObjectDataSource ID="ObjectDataSourceCategoryNameGroup" runat="server" TypeName="www.LinksBLL" SelectMethod="LinkCategoriesByServiceID">
                <SelectParameters>
                    <asp:ControlParameter Name="LinkServiceID" ControlID="DropDownListUrlServiceName" PropertyName="SelectedValue" Type="Int64" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:ObjectDataSource ID="LinkTable" runat="server" TypeName="www.LinksBLL" SelectMethod="LinksByLinkCategoryID">
                <SelectParameters>
                    <asp:ControlParameter Name="LinkCategoryID" ControlID="DropDownListUrlGroup" PropertyName="SelectedValue" Type="Int64" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:GridView ID="LinksGrodView" runat="server" DataSourceID="LinkTable" AutoGenerateColumns="false">
                <Columns>
                    <asp:TemplateField>
                        <ItemTemplate>
                            <asp:CheckBox ID="ChLinkSelected" runat="server" />
                            <asp:HiddenField ID="HiddenLinkID" runat="server" Value='<%# Eval("LinkID") %>' />
                        </ItemTemplate>
                    </asp:TemplateField>
                    <asp:TemplateField HeaderText="تصویر"><ItemTemplate><asp:Image ID="ImageThumb" runat="server" ImageUrl='<%# CreateURL((long)Eval("LinkID")) %>' Width="50" /></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="عنوان"><ItemTemplate><%# Eval("Title") %></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="آدرس"><ItemTemplate><asp:HyperLink ID="HyperLinkURL" runat="server" NavigateUrl='<%# Eval("URL") %>' Text='<%# Eval("URL") %>' Target="_blank" /></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="گروه"><ItemTemplate><%# LinksGroupName((long)Eval("LinkCategoryID")) %></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="وضعیت">
                        <ItemTemplate>
                            <asp:LinkButton ID="LinkButtonStatus" runat="server" CommandName="Changestatus" CommandArgument='<%# Eval("LinkID") %>' CausesValidation="false"><img src='<%# ActivePassive((bool)Eval("Status")) %>' alt='<%# Activation(Eval("Status")) %>' /></asp:LinkButton>
                        </ItemTemplate>
                    </asp:TemplateField>
                    <asp:TemplateField>
                        <ItemTemplate>
                            <asp:LinkButton ID="LinkButtonEdit" runat="server" CommandName="EditLink" CommandArgument='<%# Eval("LinkID") %>' CausesValidation="false" Text="ویرایش" />
                            <asp:LinkButton ID="LinkButtonDeleteRow" runat="server" CommandName="DeleteLink" CommandArgument='<%# Eval("LinkID") %>' CausesValidation="false" Text="حذف" />
                        </ItemTemplate>
                    </asp:TemplateField>
                </Columns>
            </asp:GridView>
            <table id="LinkSelectedMenu" runat="server">
                <tr>
                    <td><asp:LinkButton ID="LinkButtonSelectAll" runat="server" CausesValidation="false" Text="انتخاب همه" /></td>
                    <td><asp:LinkButton ID="LinkButtonDeselectAll" runat="server" CausesValidation="false" Text="هیچکدام" /></td>
                    <td><asp:LinkButton ID="LinkButtonDeleteSelected" runat="server" CausesValidation="false" Text="حذف انتخاب شده ها" /></td>
                </tr>
            </table>
        </asp:View>
    </asp:MultiView>
            </td>
        </tr>
    </table>
    </form>
</body>
</html>
