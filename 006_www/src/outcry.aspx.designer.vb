Option Strict On
Option Explicit On


Partial Public Class outcry
    Inherits Global.System.Web.UI.Page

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

End Class
