Option Strict On
Option Explicit On

Partial Public Class NewsDetails

    '''<summary>
    '''HiddenFieldlanguage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldlanguage As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''LiteralPageDirection control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LiteralPageDirection As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''GridView1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GridView1 As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''ListView1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ListView1 As Global.System.Web.UI.WebControls.ListView

    '''<summary>
    '''DataPager control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DataPager As Global.System.Web.UI.WebControls.DataPager

    '''<summary>
    '''ObjectDataSourceNewsID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ObjectDataSourceNewsID As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''ObjectDataSourceAttachments control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ObjectDataSourceAttachments As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''HiddenFieldNewsTitleCSS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldNewsTitleCSS As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldNewsBrifCSS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldNewsBrifCSS As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldLineCSS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldLineCSS As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldNewsMainPicCSS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldNewsMainPicCSS As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldNewsID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldNewsID As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldShowPic control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldShowPic As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldNextImg control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldNextImg As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldLastImg control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldLastImg As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldProvImg control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldProvImg As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldFirstImg control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldFirstImg As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''HiddenFieldNewsCategoryID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldNewsCategoryID As Global.System.Web.UI.WebControls.HiddenField
End Class
