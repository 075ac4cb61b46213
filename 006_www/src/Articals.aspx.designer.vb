Option Strict On
Option Explicit On

Partial Public Class Articals
    Inherits System.Web.UI.Page

    '''<summary>
    '''TreeViewNews control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TreeViewNews As Global.System.Web.UI.WebControls.TreeView

    '''<summary>
    '''MultiViewContentGroup control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MultiViewContentGroup As Global.System.Web.UI.WebControls.MultiView

    '''<summary>
    '''FormViewGroup control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents FormViewGroup As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''DropDownListServices control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DropDownListServices As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxGroupName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxGroupName As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''LabelGroupNameDublicate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelGroupNameDublicate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''RequiredFieldValidator3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RequiredFieldValidator3 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''DropDownListGroupParentName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DropDownListGroupParentName As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxUrl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxUrl As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RadioButtonListGroupStatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioButtonListGroupStatus As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''TextBoxGroupCustomOrder control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxGroupCustomOrder As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RequiredFieldValidator4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RequiredFieldValidator4 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''CompareValidator1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CompareValidator1 As Global.System.Web.UI.WebControls.CompareValidator

    '''<summary>
    '''LabelSuccessGroup control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelSuccessGroup As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''LabelFaildGroup control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelFaildGroup As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''ButtonCancel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ButtonCancel As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''ButtonRegister control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ButtonRegister As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''HiddenFieldContentCategoryID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldContentCategoryID As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldPageMode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldPageMode As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldClick control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldClick As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ObjectDataSourceDropDownListOwnerSignature control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ObjectDataSourceDropDownListOwnerSignature As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''ObjectDataSourceDropDownListCategories control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ObjectDataSourceDropDownListCategories As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''GridViewContentsGroup control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GridViewContentsGroup As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''GroupNameTable control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GroupNameTable As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''LinkButtonSelectAll control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkButtonSelectAll As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''LinkButtonSelectnone control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkButtonSelectnone As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''LinkButtonSelectedDelete control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkButtonSelectedDelete As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''FormViewContents control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents FormViewContents As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''Label1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''DropDownListNewsGroup control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DropDownListNewsGroup As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxNewsTitr control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxNewsTitr As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''LabelDublicateNews control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelDublicateNews As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''RequiredFieldValidator1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''EditorNewsBrif control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents EditorNewsBrif As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''EditorNewsDetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents EditorNewsDetails As Global.Winthusiasm.HtmlEditor.HtmlEditor

    '''<summary>
    '''ScriptManager1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ScriptManager1 As Global.System.Web.UI.ScriptManager

    '''<summary>
    '''TextBoxPublishDay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxPublishDay As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''DropDownListPublishMonth control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DropDownListPublishMonth As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxPublishYear control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxPublishYear As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''LabelWrongPublishDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelWrongPublishDate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''RangeValidator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RangeValidator As Global.System.Web.UI.WebControls.RangeValidator

    '''<summary>
    '''RangeValidatorPublishyear control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RangeValidatorPublishyear As Global.System.Web.UI.WebControls.RangeValidator

    '''<summary>
    '''dd control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents dd As Global.System.Web.UI.HtmlControls.HtmlTableCell

    '''<summary>
    '''df control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents df As Global.System.Web.UI.HtmlControls.HtmlTableCell

    '''<summary>
    '''dgre control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents dgre As Global.System.Web.UI.HtmlControls.HtmlTableCell

    '''<summary>
    '''TextBoxArchiveDay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxArchiveDay As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''DropDownListArchiveMonthMonth control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DropDownListArchiveMonthMonth As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxArchiveYear control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxArchiveYear As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''LabelWrongArchiveDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelWrongArchiveDate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''RangeValidatorDay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RangeValidatorDay As Global.System.Web.UI.WebControls.RangeValidator

    '''<summary>
    '''RangeValidatorYear control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RangeValidatorYear As Global.System.Web.UI.WebControls.RangeValidator

    '''<summary>
    '''FileUploadNewsmainpicture control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents FileUploadNewsmainpicture As Global.System.Web.UI.WebControls.FileUpload

    '''<summary>
    '''LinkButtonDeleteMainPic control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkButtonDeleteMainPic As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''LabelWrongImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelWrongImage As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''RadioButtonListNews control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioButtonListNews As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''fdssaf control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents fdssaf As Global.System.Web.UI.HtmlControls.HtmlTableCell

    '''<summary>
    '''fdssanhvf control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents fdssanhvf As Global.System.Web.UI.HtmlControls.HtmlTableCell

    '''<summary>
    '''fdsssaf control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents fdsssaf As Global.System.Web.UI.HtmlControls.HtmlTableCell

    '''<summary>
    '''RadioButtonListNewsArchive control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioButtonListNewsArchive As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''TextBoxNewsCustomOrder control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxNewsCustomOrder As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RequiredFieldValidatorOrderNews control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RequiredFieldValidatorOrderNews As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''CompareValidatorNewsCampare control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CompareValidatorNewsCampare As Global.System.Web.UI.WebControls.CompareValidator

    '''<summary>
    '''LabelSuccessNews control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelSuccessNews As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''LabelFaildNews control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelFaildNews As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''ButtonCancelNews control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ButtonCancelNews As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''ButtonRegistenNews control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ButtonRegistenNews As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''HiddenFieldPageModeNews control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldPageModeNews As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldContentsID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldContentsID As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldCreationDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldCreationDate As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ObjectDataSourceNewsGroupName0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ObjectDataSourceNewsGroupName0 As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''HiddenFieldVisitCounter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldVisitCounter As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ObjectDataSourceNewsGroupName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ObjectDataSourceNewsGroupName As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''ObjectDataSourceContentsByCategoryID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ObjectDataSourceContentsByCategoryID As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''GridViewNews control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GridViewNews As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''Tablex control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Tablex As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''LinkButtonSellectAl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkButtonSellectAl As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''LinkButtonSelectNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkButtonSelectNo As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''LinkButtonDelAll control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkButtonDelAll As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ViewContentsAttchment control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ViewContentsAttchment As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''LabelNewsTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelNewsTitle As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''TextBoxAttachmentTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxAttachmentTitle As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''LabelDublicateAttachment control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelDublicateAttachment As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''RequiredFieldValidator2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''EditorAttachmentDetail control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents EditorAttachmentDetail As Global.Winthusiasm.HtmlEditor.HtmlEditor

    '''<summary>
    '''FileUploadNewsAttachment control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents FileUploadNewsAttachment As Global.System.Web.UI.WebControls.FileUpload

    '''<summary>
    '''LabelWrongImage0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelWrongImage0 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''LabelReqFile control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelReqFile As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''RadioButtonListIsDefault control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioButtonListIsDefault As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''RadioButtonListAttachmentStatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioButtonListAttachmentStatus As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''TextBoxAttachmentCustomOrder control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxAttachmentCustomOrder As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RequiredFieldValidator5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RequiredFieldValidator5 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''CompareValidator2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CompareValidator2 As Global.System.Web.UI.WebControls.CompareValidator

    '''<summary>
    '''LabelSuccessAttach control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelSuccessAttach As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''LabelFaildAttach control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelFaildAttach As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''ButtonCancelAttach control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ButtonCancelAttach As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''ButtonRegisterAttach control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ButtonRegisterAttach As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''HiddenFieldPageModeAttach control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldPageModeAttach As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldContentID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldContentID As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldAttachmentID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldAttachmentID As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldVisitorCounterAttachment control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldVisitorCounterAttachment As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ObjectDataSourceAttachments control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ObjectDataSourceAttachments As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''GridViewAttachments control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GridViewAttachments As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''Table22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table22 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''LinkButton1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkButton1 As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''LinkButton2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkButton2 As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''LinkButton3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkButton3 As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ViewNewsDetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ViewNewsDetails As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''ObjectDataSourceNewsDetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ObjectDataSourceNewsDetails As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''GridViewNewsDetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GridViewNewsDetails As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''LabelSuccessNewsDetail control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelSuccessNewsDetail As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''LabelFaildNewsDetail control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelFaildNewsDetail As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''ObjectDataSourceNewsDetalsAttachment control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ObjectDataSourceNewsDetalsAttachment As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''GridViewAttachmentsNewsDetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GridViewAttachmentsNewsDetails As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''ViewArchivedNews control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ViewArchivedNews As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''GridViewNewsArchive control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GridViewNewsArchive As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''GroupNameTable0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GroupNameTable0 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''LinkButtonSelectAll0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkButtonSelectAll0 As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''LinkButtonSelectnone0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkButtonSelectnone0 As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''LinkButtonSelectedDelete0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkButtonSelectedDelete0 As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''LabelSuccessArchive control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelSuccessArchive As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''LabelFaildArchive control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelFaildArchive As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''ObjectDataSourceArchive control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ObjectDataSourceArchive As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''ViewSearchNews control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ViewSearchNews As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''DropDownListSearchStyle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DropDownListSearchStyle As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ByTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ByTitle As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''TextBoxNewsTitleSearch control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxNewsTitleSearch As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''ByKeyWord control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ByKeyWord As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''TextBoxNewsTitleSearch0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxNewsTitleSearch0 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''ByCrationDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ByCrationDate As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''TextBoxCreationDateDay0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxCreationDateDay0 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''DropDownListCreationDate0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DropDownListCreationDate0 As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxCreationDateYear0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxCreationDateYear0 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''TextBoxCreationDateDay1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxCreationDateDay1 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''DropDownListCreationDateDay1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DropDownListCreationDateDay1 As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxCreationDateYear1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxCreationDateYear1 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''ByPublishDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ByPublishDate As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''TextBoxPublishDay0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxPublishDay0 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''DropDownListPublishMonth0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DropDownListPublishMonth0 As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxPublishYear0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxPublishYear0 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''TextBoxPublishDay1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxPublishDay1 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''DropDownListPublishMonth1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DropDownListPublishMonth1 As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxPublishYear1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxPublishYear1 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''ByArchiveDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ByArchiveDate As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''TextBoxArchiveDaye0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxArchiveDaye0 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''DropDownListArchiveMonth0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DropDownListArchiveMonth0 As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxArchiveYear0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxArchiveYear0 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''TextBoxArchiveDaye1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxArchiveDaye1 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''DropDownListArchiveDaye1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DropDownListArchiveDaye1 As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxArchiveYear1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxArchiveYear1 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''ObjectDataSourceNewsTitleSearch control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ObjectDataSourceNewsTitleSearch As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''HiddenFieldCD1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldCD1 As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldCD2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldCD2 As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldPD1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldPD1 As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldPD2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldPD2 As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldAD1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldAD1 As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldAD2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldAD2 As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''LabelSuccessSearch control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelSuccessSearch As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''LabelFaildSearch control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelFaildSearch As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Button1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Button1 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''ButtonSearch control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ButtonSearch As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''GridViewNewsArchive0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GridViewNewsArchive0 As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''GroupNameTable1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GroupNameTable1 As Global.System.Web.UI.HtmlControls.HtmlTable

    Public Sub New()
    End Sub
End Class
