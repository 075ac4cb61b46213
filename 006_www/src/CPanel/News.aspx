<%@ Page Language="C#" AutoEventWireup="false" Inherits="www.News" %>
<%@ Register Assembly="Stubs" Namespace="AjaxControlToolkit.HTMLEditor" TagPrefix="cc1" %>
<!DOCTYPE html>
<html dir="rtl">
<head runat="server">
    <meta charset="utf-8" />
    <title>مدیریت اخبار</title>
</head>
<body>
    <form id="form1" runat="server">
    <table>
        <tr>
            <td valign="top">
                <a href="News.aspx?id=0">گروه ها</a> | <a href="News.aspx?id=4">بایگانی</a> | <a href="News.aspx?id=5">جستجو</a>
                <asp:TreeView ID="TreeViewNews" runat="server" />
            </td>
            <td valign="top">
    <asp:MultiView ID="MultiViewContentGroup" runat="server">
        <asp:View ID="FormViewGroup" runat="server">
            <h2>گروه های خبری</h2>
            <table>
                <tr>
                    <td>سرویس</td>
                    <td><asp:DropDownList ID="DropDownListServices" runat="server" AutoPostBack="true" DataTextField="Title" DataValueField="ContentServiceID" /></td>
                </tr>
                <tr>
                    <td>نام گروه</td>
                    <td><asp:TextBox ID="TextBoxGroupName" runat="server" MaxLength="50" />
                        <asp:Label ID="LabelGroupNameDublicate" runat="server" Visible="false" EnableViewState="false" Text="این نام گروه تکراری است" />
                        <asp:RequiredFieldValidator ID="RequiredFieldValidator3" runat="server" ControlToValidate="TextBoxGroupName" ValidationGroup="Group" Display="Dynamic" ErrorMessage="نام گروه را وارد کنید" /></td>
                </tr>
                <tr>
                    <td>گروه والد</td>
                    <td><asp:DropDownList ID="DropDownListGroupParentName" runat="server" AppendDataBoundItems="true" DataSourceID="ObjectDataSourceDropDownListCategories" DataTextField="Title" DataValueField="ContentCategoryID">
                            <asp:ListItem Value="0">(هیچکدام)</asp:ListItem>
                        </asp:DropDownList></td>
                </tr>
                <tr>
                    <td>آدرس http://</td>
                    <td><asp:TextBox ID="TextBoxUrl" runat="server" /></td>
                </tr>
                <tr>
                    <td>وضعیت</td>
                    <td><asp:RadioButtonList ID="RadioButtonListGroupStatus" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True" Selected="True">فعال</asp:ListItem>
                            <asp:ListItem Value="False">غیرفعال</asp:ListItem>
                        </asp:RadioButtonList></td>
                </tr>
                <tr>
                    <td>ترتیب</td>
                    <td><asp:TextBox ID="TextBoxGroupCustomOrder" runat="server" Text="0" />
                        <asp:RequiredFieldValidator ID="RequiredFieldValidator4" runat="server" ControlToValidate="TextBoxGroupCustomOrder" ValidationGroup="Group" Display="Dynamic" ErrorMessage="ترتیب را وارد کنید" />
                        <asp:CompareValidator ID="CompareValidator1" runat="server" ControlToValidate="TextBoxGroupCustomOrder" ValidationGroup="Group" Display="Dynamic" Operator="DataTypeCheck" Type="Integer" ErrorMessage="ترتیب باید عدد باشد" /></td>
                </tr>
                <tr>
                    <td></td>
                    <td><asp:Label ID="LabelSuccessGroup" runat="server" Visible="false" EnableViewState="false" Text="عملیات با موفقیت انجام شد" />
                        <asp:Label ID="LabelFaildGroup" runat="server" Visible="false" EnableViewState="false" Text="عملیات انجام نشد" /></td>
                </tr>
                <tr>
                    <td></td>
                    <td><asp:Button ID="ButtonCancel" runat="server" Text="انصراف" CausesValidation="false" PostBackUrl="~/CPanel/Default.aspx" />
                        <asp:Button ID="ButtonRegister" runat="server" Text="  ثبت  " ValidationGroup="Group" /></td>
                </tr>
            </table>
            <asp:HiddenField ID="HiddenFieldContentCategoryID" runat="server" />
            <asp:HiddenField ID="HiddenFieldPageMode" runat="server" Value="Insert" />
            <asp:HiddenField ID="HiddenFieldClick" runat="server" />
            <asp:ObjectDataSource ID="ObjectDataSourceDropDownListOwnerSignature" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentServicesByServiceOwnerSignature">
                <SelectParameters>
                    <asp:Parameter Name="OwnerSignature" DefaultValue="news" Type="String" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:ObjectDataSource ID="ObjectDataSourceDropDownListCategories" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentCategoryByContentServiceID">
                <SelectParameters>
                    <asp:ControlParameter Name="ContentServiceID" ControlID="DropDownListServices" PropertyName="SelectedValue" Type="Int64" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:GridView ID="GridViewContentsGroup" runat="server" DataSourceID="ObjectDataSourceDropDownListCategories" AutoGenerateColumns="false">
                <Columns>
                    <asp:TemplateField>
                        <ItemTemplate>
                            <asp:CheckBox ID="CheckBoxSelect" runat="server" />
                            <asp:HiddenField ID="HiddenFieldID" runat="server" Value='<%# Eval("ContentCategoryID") %>' />
                        </ItemTemplate>
                    </asp:TemplateField>
                    <asp:BoundField DataField="Title" HeaderText="نام گروه" />
                    <asp:TemplateField HeaderText="گروه والد"><ItemTemplate><%# ParentName(Eval("ParentID")) %></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="سرویس"><ItemTemplate><%# ServiceName(Eval("ContentServiceID")) %></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="آدرس"><ItemTemplate><asp:HyperLink ID="HyperLinkUrl" runat="server" NavigateUrl='<%# UrlLink((long)Eval("ContentCategoryID")) %>' Text='<%# Eval("URL") %>' Target="_blank" /></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="وضعیت"><ItemTemplate><asp:Image ID="ImageStatus" runat="server" ImageUrl='<%# CategoryStatus((bool)Eval("Status")) %>' AlternateText="وضعیت" /></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField>
                        <ItemTemplate>
                            <asp:LinkButton ID="LinkButtonEdit" runat="server" CommandName="EditGroup" CommandArgument='<%# Eval("ContentCategoryID") %>' CausesValidation="false" Text="ویرایش" />
                            <asp:LinkButton ID="LinkButtonDelete" runat="server" CommandName="DeleteGroup" CommandArgument='<%# Eval("ContentCategoryID") %>' CausesValidation="false" Text="حذف" OnClientClick="return confirm('حذف شود؟');" />
                        </ItemTemplate>
                    </asp:TemplateField>
                </Columns>
            </asp:GridView>
            <table id="GroupNameTable" runat="server">
                <tr>
                    <td><asp:LinkButton ID="LinkButtonSelectAll" runat="server" CausesValidation="false" Text="انتخاب همه" /></td>
                    <td><asp:LinkButton ID="LinkButtonSelectnone" runat="server" CausesValidation="false" Text="هیچکدام" /></td>
                    <td><asp:LinkButton ID="LinkButtonSelectedDelete" runat="server" CausesValidation="false" Text="حذف انتخاب شده ها" OnClientClick="return confirm('حذف شوند؟');" /></td>
                </tr>
            </table>
        </asp:View>
        <asp:View ID="FormViewContents" runat="server">
            <h2>اخبار: <asp:Label ID="Label1" runat="server" /></h2>
            <table>
                <tr>
                    <td>گروه</td>
                    <td><asp:DropDownList ID="DropDownListNewsGroup" runat="server" AutoPostBack="true" DataTextField="Title" DataValueField="ContentCategoryID" /></td>
                </tr>
                <tr>
                    <td>تیتر</td>
                    <td><asp:TextBox ID="TextBoxNewsTitr" runat="server" Width="400" />
                        <asp:Label ID="LabelDublicateNews" runat="server" Visible="false" EnableViewState="false" Text="این تیتر در این گروه تکراری است" />
                        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="TextBoxNewsTitr" ValidationGroup="News" Display="Dynamic" ErrorMessage="تیتر را وارد کنید" /></td>
                </tr>
                <tr>
                    <td>خلاصه</td>
                    <td><asp:TextBox ID="EditorNewsBrif" runat="server" TextMode="MultiLine" Rows="3" Width="400" /></td>
                </tr>
                <tr>
                    <td>تصویر متن</td>
                    <td><asp:FileUpload ID="FileUpload1" runat="server" />
                        <asp:Label ID="LabelWrongImage1" runat="server" Visible="false" EnableViewState="false" Text="فایل تصویر نیست" />
                        <asp:Button ID="ButtonImgforEditor" runat="server" Text="افزودن به متن" CausesValidation="false" /></td>
                </tr>
                <tr>
                    <td>متن</td>
                    <td><cc1:Editor ID="Editor1" runat="server" Rows="10" Width="400" />
                        <asp:ScriptManager ID="ScriptManager1" runat="server" /></td>
                </tr>
                <tr>
                    <td>تاریخ انتشار</td>
                    <td>روز <asp:TextBox ID="TextBoxPublishDay" runat="server" Width="30" />
                        ماه <asp:DropDownList ID="DropDownListPublishMonth" runat="server"><asp:ListItem Value="1">فروردین</asp:ListItem><asp:ListItem Value="2">اردیبهشت</asp:ListItem><asp:ListItem Value="3">خرداد</asp:ListItem><asp:ListItem Value="4">تیر</asp:ListItem><asp:ListItem Value="5">مرداد</asp:ListItem><asp:ListItem Value="6">شهریور</asp:ListItem><asp:ListItem Value="7">مهر</asp:ListItem><asp:ListItem Value="8">آبان</asp:ListItem><asp:ListItem Value="9">آذر</asp:ListItem><asp:ListItem Value="10">دی</asp:ListItem><asp:ListItem Value="11">بهمن</asp:ListItem><asp:ListItem Value="12">اسفند</asp:ListItem></asp:DropDownList>
                        سال <asp:TextBox ID="TextBoxPublishYear" runat="server" Width="50" />
                        <asp:Label ID="LabelWrongPublishDate" runat="server" Visible="false" EnableViewState="false" Text="تاریخ انتشار درست نیست" />
                        <asp:RangeValidator ID="RangeValidator" runat="server" ControlToValidate="TextBoxPublishDay" ValidationGroup="News" Display="Dynamic" Type="Integer" MinimumValue="1" MaximumValue="31" ErrorMessage="روز از 1 تا 31" />
                        <asp:RangeValidator ID="RangeValidatorPublishyear" runat="server" ControlToValidate="TextBoxPublishYear" ValidationGroup="News" Display="Dynamic" Type="Integer" MinimumValue="1300" MaximumValue="1500" ErrorMessage="سال از 1300 تا 1500" /></td>
                </tr>
                <tr>
                    <td>تاریخ بایگانی</td>
                    <td>روز <asp:TextBox ID="TextBoxArchiveDay" runat="server" Width="30" />
                        ماه <asp:DropDownList ID="DropDownListArchiveMonthMonth" runat="server"><asp:ListItem Value="1">فروردین</asp:ListItem><asp:ListItem Value="2">اردیبهشت</asp:ListItem><asp:ListItem Value="3">خرداد</asp:ListItem><asp:ListItem Value="4">تیر</asp:ListItem><asp:ListItem Value="5">مرداد</asp:ListItem><asp:ListItem Value="6">شهریور</asp:ListItem><asp:ListItem Value="7">مهر</asp:ListItem><asp:ListItem Value="8">آبان</asp:ListItem><asp:ListItem Value="9">آذر</asp:ListItem><asp:ListItem Value="10">دی</asp:ListItem><asp:ListItem Value="11">بهمن</asp:ListItem><asp:ListItem Value="12">اسفند</asp:ListItem></asp:DropDownList>
                        سال <asp:TextBox ID="TextBoxArchiveYear" runat="server" Width="50" />
                        <asp:Label ID="LabelWrongArchiveDate" runat="server" Visible="false" EnableViewState="false" Text="تاریخ بایگانی درست نیست" />
                        <asp:RangeValidator ID="RangeValidatorDay" runat="server" ControlToValidate="TextBoxArchiveDay" ValidationGroup="News" Display="Dynamic" Type="Integer" MinimumValue="1" MaximumValue="31" ErrorMessage="روز از 1 تا 31" />
                        <asp:RangeValidator ID="RangeValidatorYear" runat="server" ControlToValidate="TextBoxArchiveYear" ValidationGroup="News" Display="Dynamic" Type="Integer" MinimumValue="1300" MaximumValue="1500" ErrorMessage="سال از 1300 تا 1500" /></td>
                </tr>
                <tr>
                    <td>تصویر اصلی</td>
                    <td><asp:FileUpload ID="FileUploadNewsmainpicture" runat="server" />
                        <asp:LinkButton ID="LinkButtonDeleteMainPic" runat="server" Visible="false" CausesValidation="false" Text="حذف تصویر اصلی" />
                        <asp:Label ID="LabelWrongImage" runat="server" Visible="false" EnableViewState="false" Text="فایل تصویر نیست" /></td>
                </tr>
                <tr>
                    <td>وضعیت</td>
                    <td><asp:RadioButtonList ID="RadioButtonListNews" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True" Selected="True">فعال</asp:ListItem>
                            <asp:ListItem Value="False">غیرفعال</asp:ListItem>
                        </asp:RadioButtonList></td>
                </tr>
                <tr>
                    <td>بایگانی</td>
                    <td><asp:RadioButtonList ID="RadioButtonListNewsArchive" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="False" Selected="True">خیر</asp:ListItem>
                            <asp:ListItem Value="True">بله</asp:ListItem>
                        </asp:RadioButtonList></td>
                </tr>
                <tr>
                    <td>ترتیب</td>
                    <td><asp:TextBox ID="TextBoxNewsCustomOrder" runat="server" Text="0" />
                        <asp:RequiredFieldValidator ID="RequiredFieldValidatorOrderNews" runat="server" ControlToValidate="TextBoxNewsCustomOrder" ValidationGroup="News" Display="Dynamic" ErrorMessage="ترتیب را وارد کنید" />
                        <asp:CompareValidator ID="CompareValidatorNewsCampare" runat="server" ControlToValidate="TextBoxNewsCustomOrder" ValidationGroup="News" Display="Dynamic" Operator="DataTypeCheck" Type="Integer" ErrorMessage="ترتیب باید عدد باشد" /></td>
                </tr>
                <tr>
                    <td></td>
                    <td><asp:Label ID="LabelSuccessNews" runat="server" Visible="false" EnableViewState="false" Text="عملیات با موفقیت انجام شد" />
                        <asp:Label ID="LabelFaildNews" runat="server" Visible="false" EnableViewState="false" Text="عملیات انجام نشد" /></td>
                </tr>
                <tr>
                    <td></td>
                    <td><asp:Button ID="ButtonCancelNews" runat="server" Text="انصراف" CausesValidation="false" PostBackUrl="~/CPanel/Default.aspx" />
                        <asp:Button ID="ButtonRegistenNews" runat="server" Text="  ثبت  " ValidationGroup="News" /></td>
                </tr>
            </table>
            <asp:HiddenField ID="HiddenFieldPageModeNews" runat="server" Value="Insert" />
            <asp:HiddenField ID="HiddenFieldContentsID" runat="server" />
            <asp:HiddenField ID="HiddenFieldCreationDate" runat="server" />
            <asp:ObjectDataSource ID="ObjectDataSourceNewsGroupName0" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentCategoriesByContentServiceOwnerSignature">
                <SelectParameters>
                    <asp:Parameter Name="OwnerSignature" DefaultValue="news" Type="String" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:HiddenField ID="HiddenFieldVisitCounter" runat="server" />
            <asp:ObjectDataSource ID="ObjectDataSourceNewsGroupName" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentCategoryByContentCategoryID">
                <SelectParameters>
                    <asp:ControlParameter Name="ContentCategoryID" ControlID="HiddenFieldClick" PropertyName="Value" Type="Int64" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:ObjectDataSource ID="ObjectDataSourceContentsByCategoryID" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentsByContentCategoryID">
                <SelectParameters>
                    <asp:ControlParameter Name="CategoryID" ControlID="DropDownListNewsGroup" PropertyName="SelectedValue" Type="Int64" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:GridView ID="GridViewNews" runat="server" DataSourceID="ObjectDataSourceContentsByCategoryID" AutoGenerateColumns="false">
                <Columns>
                    <asp:TemplateField>
                        <ItemTemplate>
                            <asp:CheckBox ID="CheckBoxSelect" runat="server" />
                            <asp:HiddenField ID="HiddenFieldID" runat="server" Value='<%# Eval("ContentID") %>' />
                        </ItemTemplate>
                    </asp:TemplateField>
                    <asp:BoundField DataField="Title" HeaderText="تیتر" />
                    <asp:TemplateField HeaderText="وضعیت"><ItemTemplate><asp:LinkButton ID="LinkButtonStatus" runat="server" CommandName="StatusNews" CommandArgument='<%# Eval("ContentID") %>' CausesValidation="false"><asp:Image ID="ImageStatus" runat="server" ImageUrl='<%# CategoryStatus((bool)Eval("Status")) %>' AlternateText="وضعیت" /></asp:LinkButton></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="بایگانی"><ItemTemplate><asp:LinkButton ID="LinkButtonArchive" runat="server" CommandName="ArchiveNews" CommandArgument='<%# Eval("ContentID") %>' CausesValidation="false"><asp:Image ID="ImageArchive" runat="server" ImageUrl='<%# IsArchive((long)Eval("ContentID")) %>' AlternateText="بایگانی" /></asp:LinkButton></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField>
                        <ItemTemplate>
                            <asp:LinkButton ID="LinkButtonEdit" runat="server" CommandName="EditNews" CommandArgument='<%# Eval("ContentID") %>' CausesValidation="false" Text="ویرایش" />
                            <asp:LinkButton ID="LinkButtonAttach" runat="server" CommandName="AttachNews" CommandArgument='<%# Eval("ContentID") %>' CausesValidation="false" Text="پیوست ها" />
                            <asp:HyperLink ID="HyperLinkDetails" runat="server" NavigateUrl='<%# Eval("ContentID", "News.aspx?id=3&attachtoid={0}") %>' Text="جزئیات" />
                            <asp:LinkButton ID="LinkButtonDelete" runat="server" CommandName="DeleteNews" CommandArgument='<%# Eval("ContentID") %>' CausesValidation="false" Text="حذف" OnClientClick="return confirm('حذف شود؟');" />
                        </ItemTemplate>
                    </asp:TemplateField>
                </Columns>
            </asp:GridView>
            <table id="Tablex" runat="server">
                <tr>
                    <td><asp:LinkButton ID="LinkButtonSellectAl" runat="server" CausesValidation="false" Text="انتخاب همه" /></td>
                    <td><asp:LinkButton ID="LinkButtonSelectNo" runat="server" CausesValidation="false" Text="هیچکدام" /></td>
                    <td><asp:LinkButton ID="LinkButtonDelAll" runat="server" CausesValidation="false" Text="حذف انتخاب شده ها" OnClientClick="return confirm('حذف شوند؟');" /></td>
                </tr>
            </table>
        </asp:View>
        <asp:View ID="ViewContentsAttchment" runat="server">
            <h2>پیوست های خبر: <asp:Label ID="LabelNewsTitle" runat="server" /></h2>
            <table>
                <tr>
                    <td>عنوان</td>
                    <td><asp:TextBox ID="TextBoxAttachmentTitle" runat="server" MaxLength="50" />
                        <asp:Label ID="LabelDublicateAttachment" runat="server" Visible="false" EnableViewState="false" Text="این عنوان تکراری است" />
                        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="TextBoxAttachmentTitle" ValidationGroup="Attach" Display="Dynamic" ErrorMessage="عنوان را وارد کنید" /></td>
                </tr>
                <tr>
                    <td>توضیحات</td>
                    <td><asp:TextBox ID="EditorAttachmentDetailx" runat="server" TextMode="MultiLine" Rows="3" Width="400" /></td>
                </tr>
                <tr>
                    <td>فایل</td>
                    <td><asp:FileUpload ID="FileUploadNewsAttachment" runat="server" />
                        <asp:Label ID="LabelWrongImage0" runat="server" Visible="false" EnableViewState="false" Text="فایل تصویر نیست" />
                        <asp:Label ID="LabelReqFile" runat="server" Visible="false" EnableViewState="false" Text="فایل را انتخاب کنید" /></td>
                </tr>
                <tr>
                    <td>پیش فرض</td>
                    <td><asp:RadioButtonList ID="RadioButtonListIsDefault" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="False" Selected="True">خیر</asp:ListItem>
                            <asp:ListItem Value="True">بله</asp:ListItem>
                        </asp:RadioButtonList></td>
                </tr>
                <tr>
                    <td>وضعیت</td>
                    <td><asp:RadioButtonList ID="RadioButtonListAttachmentStatus" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True" Selected="True">فعال</asp:ListItem>
                            <asp:ListItem Value="False">غیرفعال</asp:ListItem>
                        </asp:RadioButtonList></td>
                </tr>
                <tr>
                    <td>ترتیب</td>
                    <td><asp:TextBox ID="TextBoxAttachmentCustomOrder" runat="server" Text="0" />
                        <asp:RequiredFieldValidator ID="RequiredFieldValidator5" runat="server" ControlToValidate="TextBoxAttachmentCustomOrder" ValidationGroup="Attach" Display="Dynamic" ErrorMessage="ترتیب را وارد کنید" />
                        <asp:CompareValidator ID="CompareValidator2" runat="server" ControlToValidate="TextBoxAttachmentCustomOrder" ValidationGroup="Attach" Display="Dynamic" Operator="DataTypeCheck" Type="Integer" ErrorMessage="ترتیب باید عدد باشد" /></td>
                </tr>
                <tr>
                    <td></td>
                    <td><asp:Label ID="LabelSuccessAttach" runat="server" Visible="false" EnableViewState="false" Text="عملیات با موفقیت انجام شد" />
                        <asp:Label ID="LabelFaildAttach" runat="server" Visible="false" EnableViewState="false" Text="عملیات انجام نشد" /></td>
                </tr>
                <tr>
                    <td></td>
                    <td><asp:Button ID="ButtonCancelAttach" runat="server" Text="انصراف" CausesValidation="false" PostBackUrl="~/CPanel/Default.aspx" />
                        <asp:Button ID="ButtonRegisterAttach" runat="server" Text="  ثبت  " ValidationGroup="Attach" /></td>
                </tr>
            </table>
            <asp:HiddenField ID="HiddenFieldPageModeAttach" runat="server" Value="Insert" />
            <asp:HiddenField ID="HiddenFieldContentID" runat="server" />
            <asp:HiddenField ID="HiddenFieldAttachmentID" runat="server" />
            <asp:HiddenField ID="HiddenFieldVisitorCounterAttachment" runat="server" />
            <asp:ObjectDataSource ID="ObjectDataSourceAttachments" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentAttachmentsByContentID">
                <SelectParameters>
                    <asp:ControlParameter Name="ContentID" ControlID="HiddenFieldContentID" PropertyName="Value" Type="Int64" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:GridView ID="GridViewAttachments" runat="server" DataSourceID="ObjectDataSourceAttachments" AutoGenerateColumns="false">
                <Columns>
                    <asp:TemplateField>
                        <ItemTemplate>
                            <asp:CheckBox ID="CheckBoxSelect" runat="server" />
                            <asp:HiddenField ID="HiddenFieldID" runat="server" Value='<%# Eval("ContentAttachmentID") %>' />
                        </ItemTemplate>
                    </asp:TemplateField>
                    <asp:TemplateField HeaderText="تصویر"><ItemTemplate><asp:HyperLink ID="HyperLinkFile" runat="server" NavigateUrl='<%# Eval("ContentAttachmentID", "~/LoadBinary.aspx?fileid={0}") %>' ImageUrl='<%# Eval("ContentAttachmentID", "~/LoadBinary.aspx?thumb={0}&width=60") %>' /></ItemTemplate></asp:TemplateField>
                    <asp:BoundField DataField="Title" HeaderText="عنوان" />
                    <asp:CheckBoxField DataField="IsDefault" HeaderText="پیش فرض" />
                    <asp:TemplateField HeaderText="وضعیت"><ItemTemplate><asp:Image ID="ImageStatus" runat="server" ImageUrl='<%# CategoryStatus((bool)Eval("Status")) %>' AlternateText="وضعیت" /></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField>
                        <ItemTemplate>
                            <asp:LinkButton ID="LinkButtonEdit" runat="server" CommandName="EditAttach" CommandArgument='<%# Eval("ContentAttachmentID") %>' CausesValidation="false" Text="ویرایش" />
                            <asp:LinkButton ID="LinkButtonDefault" runat="server" CommandName="DefaultAttach" CommandArgument='<%# Eval("ContentAttachmentID") %>' CausesValidation="false" Text="پیش فرض شود" />
                            <asp:LinkButton ID="LinkButtonDelete" runat="server" CommandName="DeleteAttach" CommandArgument='<%# Eval("ContentAttachmentID") %>' CausesValidation="false" Text="حذف" OnClientClick="return confirm('حذف شود؟');" />
                        </ItemTemplate>
                    </asp:TemplateField>
                </Columns>
            </asp:GridView>
            <table id="Table22" runat="server">
                <tr>
                    <td><asp:LinkButton ID="LinkButton1" runat="server" CausesValidation="false" Text="انتخاب همه" /></td>
                    <td><asp:LinkButton ID="LinkButton2" runat="server" CausesValidation="false" Text="هیچکدام" /></td>
                    <td><asp:LinkButton ID="LinkButton3" runat="server" CausesValidation="false" Text="حذف انتخاب شده ها" OnClientClick="return confirm('حذف شوند؟');" /></td>
                </tr>
            </table>
        </asp:View>
        <asp:View ID="ViewNewsDetails" runat="server">
            <h2>جزئیات خبر</h2>
            <asp:ObjectDataSource ID="ObjectDataSourceNewsDetails" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentsByContentID">
                <SelectParameters>
                    <asp:ControlParameter Name="ContentID" ControlID="HiddenFieldContentID" PropertyName="Value" Type="Int64" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:GridView ID="GridViewNewsDetails" runat="server" DataSourceID="ObjectDataSourceNewsDetails" AutoGenerateColumns="false">
                <Columns>
                    <asp:BoundField DataField="Title" HeaderText="تیتر" />
                    <asp:TemplateField HeaderText="گروه"><ItemTemplate><%# ParentName(Eval("ContentCategoryID")) %></ItemTemplate></asp:TemplateField>
                    <asp:BoundField DataField="Detail" HeaderText="متن" />
                    <asp:BoundField DataField="CreationDate" HeaderText="ایجاد" DataFormatString="{0:yyyy/MM/dd}" />
                    <asp:BoundField DataField="PublishDate" HeaderText="انتشار" DataFormatString="{0:yyyy/MM/dd}" />
                    <asp:BoundField DataField="ArchiveDate" HeaderText="بایگانی" DataFormatString="{0:yyyy/MM/dd}" />
                    <asp:TemplateField HeaderText="وضعیت"><ItemTemplate><asp:Image ID="ImageStatus" runat="server" ImageUrl='<%# CategoryStatus((bool)Eval("Status")) %>' AlternateText="وضعیت" /></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="بایگانی"><ItemTemplate><asp:Image ID="ImageArchive" runat="server" ImageUrl='<%# IsArchive((long)Eval("ContentID")) %>' AlternateText="بایگانی" /></ItemTemplate></asp:TemplateField>
                </Columns>
            </asp:GridView>
            <asp:Label ID="LabelSuccessNewsDetail" runat="server" Visible="false" EnableViewState="false" Text="عملیات با موفقیت انجام شد" />
            <asp:Label ID="LabelFaildNewsDetail" runat="server" Visible="false" EnableViewState="false" Text="عملیات انجام نشد" />
            <asp:ObjectDataSource ID="ObjectDataSourceNewsDetalsAttachment" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentAttachmentsByContentID">
                <SelectParameters>
                    <asp:ControlParameter Name="ContentID" ControlID="HiddenFieldContentID" PropertyName="Value" Type="Int64" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:GridView ID="GridViewAttachmentsNewsDetails" runat="server" DataSourceID="ObjectDataSourceNewsDetalsAttachment" AutoGenerateColumns="false">
                <Columns>
                    <asp:TemplateField HeaderText="تصویر"><ItemTemplate><asp:HyperLink ID="HyperLinkFile" runat="server" NavigateUrl='<%# Eval("ContentAttachmentID", "~/LoadBinary.aspx?fileid={0}") %>' ImageUrl='<%# Eval("ContentAttachmentID", "~/LoadBinary.aspx?thumb={0}&width=60") %>' /></ItemTemplate></asp:TemplateField>
                    <asp:BoundField DataField="Title" HeaderText="عنوان" />
                    <asp:BoundField DataField="Description" HeaderText="توضیحات" />
                    <asp:CheckBoxField DataField="IsDefault" HeaderText="پیش فرض" />
                    <asp:TemplateField HeaderText="وضعیت"><ItemTemplate><asp:Image ID="ImageStatus" runat="server" ImageUrl='<%# CategoryStatus((bool)Eval("Status")) %>' AlternateText="وضعیت" /></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField>
                        <ItemTemplate>
                            <asp:LinkButton ID="LinkButtonDefault" runat="server" CommandName="DefaultAttach" CommandArgument='<%# Eval("ContentAttachmentID") %>' CausesValidation="false" Text="پیش فرض شود" />
                            <asp:LinkButton ID="LinkButtonDelete" runat="server" CommandName="DeleteAttach" CommandArgument='<%# Eval("ContentAttachmentID") %>' CausesValidation="false" Text="حذف" OnClientClick="return confirm('حذف شود؟');" />
                        </ItemTemplate>
                    </asp:TemplateField>
                </Columns>
            </asp:GridView>
        </asp:View>
        <asp:View ID="ViewArchivedNews" runat="server">
            <h2>اخبار بایگانی شده</h2>
            <asp:GridView ID="GridViewNewsArchive" runat="server" DataSourceID="ObjectDataSourceArchive" AutoGenerateColumns="false">
                <Columns>
                    <asp:TemplateField>
                        <ItemTemplate>
                            <asp:CheckBox ID="CheckBoxSelect" runat="server" />
                            <asp:HiddenField ID="HiddenFieldID" runat="server" Value='<%# Eval("ContentID") %>' />
                        </ItemTemplate>
                    </asp:TemplateField>
                    <asp:BoundField DataField="Title" HeaderText="تیتر" />
                    <asp:TemplateField HeaderText="گروه"><ItemTemplate><%# ParentName(Eval("ContentCategoryID")) %></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="بایگانی"><ItemTemplate><asp:LinkButton ID="LinkButtonArchive" runat="server" CommandName="ArchiveNews" CommandArgument='<%# Eval("ContentID") %>' CausesValidation="false"><asp:Image ID="ImageArchive" runat="server" ImageUrl='<%# IsArchive((long)Eval("ContentID")) %>' AlternateText="بایگانی" /></asp:LinkButton></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField><ItemTemplate><asp:LinkButton ID="LinkButtonDelete" runat="server" CommandName="DeleteNews" CommandArgument='<%# Eval("ContentID") %>' CausesValidation="false" Text="حذف" OnClientClick="return confirm('حذف شود؟');" /></ItemTemplate></asp:TemplateField>
                </Columns>
            </asp:GridView>
            <table id="GroupNameTable0" runat="server">
                <tr>
                    <td><asp:LinkButton ID="LinkButtonSelectAll0" runat="server" CausesValidation="false" Text="انتخاب همه" /></td>
                    <td><asp:LinkButton ID="LinkButtonSelectnone0" runat="server" CausesValidation="false" Text="هیچکدام" /></td>
                    <td><asp:LinkButton ID="LinkButtonSelectedDelete0" runat="server" CausesValidation="false" Text="حذف انتخاب شده ها" OnClientClick="return confirm('حذف شوند؟');" /></td>
                </tr>
            </table>
            <asp:Label ID="LabelSuccessArchive" runat="server" Visible="false" EnableViewState="false" Text="عملیات با موفقیت انجام شد" />
            <asp:Label ID="LabelFaildArchive" runat="server" Visible="false" EnableViewState="false" Text="عملیات انجام نشد" />
            <asp:ObjectDataSource ID="ObjectDataSourceArchive" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentsByContentOwnersihnatureANDArchived">
                <SelectParameters>
                    <asp:Parameter Name="OwnerSignature" DefaultValue="news" Type="String" />
                    <asp:Parameter Name="Archived" DefaultValue="True" Type="Boolean" />
                </SelectParameters>
            </asp:ObjectDataSource>
        </asp:View>
        <asp:View ID="ViewSearchNews" runat="server">
            <h2>جستجوی اخبار</h2>
            <table>
                <tr>
                    <td>جستجو بر اساس</td>
                    <td><asp:DropDownList ID="DropDownListSearchStyle" runat="server" AutoPostBack="true">
                            <asp:ListItem Value="0">تیتر</asp:ListItem>
                            <asp:ListItem Value="1">کلمه کلیدی</asp:ListItem>
                            <asp:ListItem Value="2">تاریخ ایجاد</asp:ListItem>
                            <asp:ListItem Value="3">تاریخ انتشار</asp:ListItem>
                            <asp:ListItem Value="4">تاریخ بایگانی</asp:ListItem>
                        </asp:DropDownList></td>
                </tr>
                <tr id="ByTitle" runat="server">
                    <td>تیتر</td>
                    <td><asp:TextBox ID="TextBoxNewsTitleSearch" runat="server" /></td>
                </tr>
                <tr id="ByKeyWord" runat="server">
                    <td>کلمه کلیدی</td>
                    <td><asp:TextBox ID="TextBoxNewsTitleSearch0" runat="server" /></td>
                </tr>
                <tr id="ByCrationDate" runat="server">
                    <td>تاریخ ایجاد</td>
                    <td>از <asp:TextBox ID="TextBoxCreationDateDay0" runat="server" Width="30" /> <asp:DropDownList ID="DropDownListCreationDate0" runat="server"><asp:ListItem Value="1">فروردین</asp:ListItem><asp:ListItem Value="2">اردیبهشت</asp:ListItem><asp:ListItem Value="3">خرداد</asp:ListItem><asp:ListItem Value="4">تیر</asp:ListItem><asp:ListItem Value="5">مرداد</asp:ListItem><asp:ListItem Value="6">شهریور</asp:ListItem><asp:ListItem Value="7">مهر</asp:ListItem><asp:ListItem Value="8">آبان</asp:ListItem><asp:ListItem Value="9">آذر</asp:ListItem><asp:ListItem Value="10">دی</asp:ListItem><asp:ListItem Value="11">بهمن</asp:ListItem><asp:ListItem Value="12">اسفند</asp:ListItem></asp:DropDownList> <asp:TextBox ID="TextBoxCreationDateYear0" runat="server" Width="50" />
                        تا <asp:TextBox ID="TextBoxCreationDateDay1" runat="server" Width="30" /> <asp:DropDownList ID="DropDownListCreationDateDay1" runat="server"><asp:ListItem Value="1">فروردین</asp:ListItem><asp:ListItem Value="2">اردیبهشت</asp:ListItem><asp:ListItem Value="3">خرداد</asp:ListItem><asp:ListItem Value="4">تیر</asp:ListItem><asp:ListItem Value="5">مرداد</asp:ListItem><asp:ListItem Value="6">شهریور</asp:ListItem><asp:ListItem Value="7">مهر</asp:ListItem><asp:ListItem Value="8">آبان</asp:ListItem><asp:ListItem Value="9">آذر</asp:ListItem><asp:ListItem Value="10">دی</asp:ListItem><asp:ListItem Value="11">بهمن</asp:ListItem><asp:ListItem Value="12">اسفند</asp:ListItem></asp:DropDownList> <asp:TextBox ID="TextBoxCreationDateYear1" runat="server" Width="50" /></td>
                </tr>
                <tr id="ByPublishDate" runat="server">
                    <td>تاریخ انتشار</td>
                    <td>از <asp:TextBox ID="TextBoxPublishDay0" runat="server" Width="30" /> <asp:DropDownList ID="DropDownListPublishMonth0" runat="server"><asp:ListItem Value="1">فروردین</asp:ListItem><asp:ListItem Value="2">اردیبهشت</asp:ListItem><asp:ListItem Value="3">خرداد</asp:ListItem><asp:ListItem Value="4">تیر</asp:ListItem><asp:ListItem Value="5">مرداد</asp:ListItem><asp:ListItem Value="6">شهریور</asp:ListItem><asp:ListItem Value="7">مهر</asp:ListItem><asp:ListItem Value="8">آبان</asp:ListItem><asp:ListItem Value="9">آذر</asp:ListItem><asp:ListItem Value="10">دی</asp:ListItem><asp:ListItem Value="11">بهمن</asp:ListItem><asp:ListItem Value="12">اسفند</asp:ListItem></asp:DropDownList> <asp:TextBox ID="TextBoxPublishYear0" runat="server" Width="50" />
                        تا <asp:TextBox ID="TextBoxPublishDay1" runat="server" Width="30" /> <asp:DropDownList ID="DropDownListPublishMonth1" runat="server"><asp:ListItem Value="1">فروردین</asp:ListItem><asp:ListItem Value="2">اردیبهشت</asp:ListItem><asp:ListItem Value="3">خرداد</asp:ListItem><asp:ListItem Value="4">تیر</asp:ListItem><asp:ListItem Value="5">مرداد</asp:ListItem><asp:ListItem Value="6">شهریور</asp:ListItem><asp:ListItem Value="7">مهر</asp:ListItem><asp:ListItem Value="8">آبان</asp:ListItem><asp:ListItem Value="9">آذر</asp:ListItem><asp:ListItem Value="10">دی</asp:ListItem><asp:ListItem Value="11">بهمن</asp:ListItem><asp:ListItem Value="12">اسفند</asp:ListItem></asp:DropDownList> <asp:TextBox ID="TextBoxPublishYear1" runat="server" Width="50" /></td>
                </tr>
                <tr id="ByArchiveDate" runat="server">
                    <td>تاریخ بایگانی</td>
                    <td>از <asp:TextBox ID="TextBoxArchiveDaye0" runat="server" Width="30" /> <asp:DropDownList ID="DropDownListArchiveMonth0" runat="server"><asp:ListItem Value="1">فروردین</asp:ListItem><asp:ListItem Value="2">اردیبهشت</asp:ListItem><asp:ListItem Value="3">خرداد</asp:ListItem><asp:ListItem Value="4">تیر</asp:ListItem><asp:ListItem Value="5">مرداد</asp:ListItem><asp:ListItem Value="6">شهریور</asp:ListItem><asp:ListItem Value="7">مهر</asp:ListItem><asp:ListItem Value="8">آبان</asp:ListItem><asp:ListItem Value="9">آذر</asp:ListItem><asp:ListItem Value="10">دی</asp:ListItem><asp:ListItem Value="11">بهمن</asp:ListItem><asp:ListItem Value="12">اسفند</asp:ListItem></asp:DropDownList> <asp:TextBox ID="TextBoxArchiveYear0" runat="server" Width="50" />
                        تا <asp:TextBox ID="TextBoxArchiveDaye1" runat="server" Width="30" /> <asp:DropDownList ID="DropDownListArchiveDaye1" runat="server"><asp:ListItem Value="1">فروردین</asp:ListItem><asp:ListItem Value="2">اردیبهشت</asp:ListItem><asp:ListItem Value="3">خرداد</asp:ListItem><asp:ListItem Value="4">تیر</asp:ListItem><asp:ListItem Value="5">مرداد</asp:ListItem><asp:ListItem Value="6">شهریور</asp:ListItem><asp:ListItem Value="7">مهر</asp:ListItem><asp:ListItem Value="8">آبان</asp:ListItem><asp:ListItem Value="9">آذر</asp:ListItem><asp:ListItem Value="10">دی</asp:ListItem><asp:ListItem Value="11">بهمن</asp:ListItem><asp:ListItem Value="12">اسفند</asp:ListItem></asp:DropDownList> <asp:TextBox ID="TextBoxArchiveYear1" runat="server" Width="50" /></td>
                </tr>
                <tr>
                    <td></td>
                    <td><asp:Label ID="LabelSuccessSearch" runat="server" Visible="false" EnableViewState="false" Text="نتیجه جستجو" />
                        <asp:Label ID="LabelFaildSearch" runat="server" Visible="false" EnableViewState="false" Text="خبری یافت نشد" /></td>
                </tr>
                <tr>
                    <td></td>
                    <td><asp:Button ID="Button1" runat="server" Text="انصراف" CausesValidation="false" PostBackUrl="~/CPanel/Default.aspx" />
                        <asp:Button ID="ButtonSearch" runat="server" Text="جستجو" CausesValidation="false" /></td>
                </tr>
            </table>
            <asp:ObjectDataSource ID="ObjectDataSourceNewsTitleSearch" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentsSearchByTitle">
                <SelectParameters>
                    <asp:ControlParameter Name="Title" ControlID="TextBoxNewsTitleSearch" PropertyName="Text" Type="String" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:ObjectDataSource ID="ObjectDataSourceCreationDate" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentsSearchByCreationDate">
                <SelectParameters>
                    <asp:ControlParameter Name="DateOne" ControlID="HiddenFieldCD1" PropertyName="Value" Type="DateTime" DefaultValue="1900-01-01" />
                    <asp:ControlParameter Name="DateTwo" ControlID="HiddenFieldCD2" PropertyName="Value" Type="DateTime" DefaultValue="1900-01-01" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:ObjectDataSource ID="ObjectDataSourcepublishDate" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentsSearchByPublishDate">
                <SelectParameters>
                    <asp:ControlParameter Name="DateOne" ControlID="HiddenFieldPD1" PropertyName="Value" Type="DateTime" DefaultValue="1900-01-01" />
                    <asp:ControlParameter Name="DateTwo" ControlID="HiddenFieldPD2" PropertyName="Value" Type="DateTime" DefaultValue="1900-01-01" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:ObjectDataSource ID="ObjectDataSourceArchiveDate" runat="server" TypeName="www.ContentBLL" SelectMethod="ContentsSearchByArchiveDate">
                <SelectParameters>
                    <asp:ControlParameter Name="DateOne" ControlID="HiddenFieldAD1" PropertyName="Value" Type="DateTime" DefaultValue="1900-01-01" />
                    <asp:ControlParameter Name="DateTwo" ControlID="HiddenFieldAD2" PropertyName="Value" Type="DateTime" DefaultValue="1900-01-01" />
                </SelectParameters>
            </asp:ObjectDataSource>
            <asp:HiddenField ID="HiddenFieldCD1" runat="server" />
            <asp:HiddenField ID="HiddenFieldCD2" runat="server" />
            <asp:HiddenField ID="HiddenFieldPD1" runat="server" />
            <asp:HiddenField ID="HiddenFieldPD2" runat="server" />
            <asp:HiddenField ID="HiddenFieldAD1" runat="server" />
            <asp:HiddenField ID="HiddenFieldAD2" runat="server" />
            <table id="GroupNameTable1" runat="server">
                <tr>
                    <td>نتایج جستجو</td>
                </tr>
            </table>
            <asp:GridView ID="GridViewNewsArchive0" runat="server" AutoGenerateColumns="false">
                <Columns>
                    <asp:BoundField DataField="Title" HeaderText="تیتر" />
                    <asp:TemplateField HeaderText="وضعیت"><ItemTemplate><asp:LinkButton ID="LinkButtonStatus" runat="server" CommandName="StatusNews" CommandArgument='<%# Eval("ContentID") %>' CausesValidation="false"><asp:Image ID="ImageStatus" runat="server" ImageUrl='<%# CategoryStatus((bool)Eval("Status")) %>' AlternateText="وضعیت" /></asp:LinkButton></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField HeaderText="بایگانی"><ItemTemplate><asp:LinkButton ID="LinkButtonArchive" runat="server" CommandName="ArchiveNews" CommandArgument='<%# Eval("ContentID") %>' CausesValidation="false"><asp:Image ID="ImageArchive" runat="server" ImageUrl='<%# IsArchive((long)Eval("ContentID")) %>' AlternateText="بایگانی" /></asp:LinkButton></ItemTemplate></asp:TemplateField>
                    <asp:TemplateField><ItemTemplate><asp:LinkButton ID="LinkButtonDelete" runat="server" CommandName="DeleteNews" CommandArgument='<%# Eval("ContentID") %>' CausesValidation="false" Text="حذف" OnClientClick="return confirm('حذف شود؟');" /></ItemTemplate></asp:TemplateField>
                </Columns>
            </asp:GridView>
        </asp:View>
    </asp:MultiView>
            </td>
        </tr>
    </table>
    </form>
</body>
</html>
