Option Strict On
Option Explicit On


Partial Public Class outcry
    Inherits Global.System.Web.UI.Page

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
End Class
