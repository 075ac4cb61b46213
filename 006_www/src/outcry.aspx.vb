Option Strict On
Option Explicit On


Partial Public Class outcry
    Inherits System.Web.UI.Page

    '''<summary>
    '''TreeViewNews control.
    '''</summary>
    Protected WithEvents TreeViewNews As Global.System.Web.UI.WebControls.TreeView

    '''<summary>
    '''MultiViewContentGroup control.
    '''</summary>
    Protected WithEvents MultiViewContentGroup As Global.System.Web.UI.WebControls.MultiView

    '''<summary>
    '''FormViewGroup control.
    '''</summary>
    Protected WithEvents FormViewGroup As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''DropDownListPublishMonth0 control.
    '''</summary>
    Protected WithEvents DropDownListPublishMonth0 As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxPublishYear0 control.
    '''</summary>
    Protected WithEvents TextBoxPublishYear0 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''TextBoxPublishDay1 control.
    '''</summary>
    Protected WithEvents TextBoxPublishDay1 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''DropDownListPublishMonth1 control.
    '''</summary>
    Protected WithEvents DropDownListPublishMonth1 As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxPublishYear1 control.
    '''</summary>
    Protected WithEvents TextBoxPublishYear1 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''ByArchiveDate control.
    '''</summary>
    Protected WithEvents ByArchiveDate As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''TextBoxArchiveDaye0 control.
    '''</summary>
    Protected WithEvents TextBoxArchiveDaye0 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''DropDownListArchiveMonth0 control.
    '''</summary>
    Protected WithEvents DropDownListArchiveMonth0 As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxArchiveYear0 control.
    '''</summary>
    Protected WithEvents TextBoxArchiveYear0 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''TextBoxArchiveDaye1 control.
    '''</summary>
    Protected WithEvents TextBoxArchiveDaye1 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''DropDownListArchiveDaye1 control.
    '''</summary>
    Protected WithEvents DropDownListArchiveDaye1 As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TextBoxArchiveYear1 control.
    '''</summary>
    Protected WithEvents TextBoxArchiveYear1 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''ObjectDataSourceNewsTitleSearch control.
    '''</summary>
    Protected WithEvents ObjectDataSourceNewsTitleSearch As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''ObjectDataSourceCreationDate control.
    '''</summary>
    Protected WithEvents ObjectDataSourceCreationDate As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''ObjectDataSourcepublishDate control.
    '''</summary>
    Protected WithEvents ObjectDataSourcepublishDate As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''ObjectDataSourceArchiveDate control.
    '''</summary>
    Protected WithEvents ObjectDataSourceArchiveDate As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''HiddenFieldCD1 control.
    '''</summary>
    Protected WithEvents HiddenFieldCD1 As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldCD2 control.
    '''</summary>
    Protected WithEvents HiddenFieldCD2 As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldPD1 control.
    '''</summary>
    Protected WithEvents HiddenFieldPD1 As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldPD2 control.
    '''</summary>
    Protected WithEvents HiddenFieldPD2 As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldAD1 control.
    '''</summary>
    Protected WithEvents HiddenFieldAD1 As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldAD2 control.
    '''</summary>
    Protected WithEvents HiddenFieldAD2 As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''LabelSuccessSearch control.
    '''</summary>
    Protected WithEvents LabelSuccessSearch As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''LabelFaildSearch control.
    '''</summary>
    Protected WithEvents LabelFaildSearch As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Button1 control.
    '''</summary>
    Protected WithEvents Button1 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''ButtonSearch control.
    '''</summary>
    Protected WithEvents ButtonSearch As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''GridViewNewsArchive0 control.
    '''</summary>
    Protected WithEvents GridViewNewsArchive0 As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''GroupNameTable1 control.
    '''</summary>
    Protected WithEvents GroupNameTable1 As Global.System.Web.UI.HtmlControls.HtmlTable

    ''' <summary>
    ''' ASP.NET creates the page through this public parameterless constructor, so it must stay
    ''' public and take no arguments.
    ''' </summary>
    Public Sub New()
    End Sub

End Class
