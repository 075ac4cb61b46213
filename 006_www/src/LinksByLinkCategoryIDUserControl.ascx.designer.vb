Partial Public Class LinksByLinkCategoryIDUserControl

    '''<summary>
    '''PageLiteral control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PageLiteral As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''LinksGridView1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinksGridView1 As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''GridViewObjectDataSource control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GridViewObjectDataSource As Global.System.Web.UI.WebControls.ObjectDataSource

    '''<summary>
    '''LinkCategoryIDHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkCategoryIDHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''TargetHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TargetHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ClassDescriptionHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ClassDescriptionHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ClassURLHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ClassURLHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ClassPictureHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ClassPictureHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ClassTitleHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ClassTitleHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''LanguageHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LanguageHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''LinkIDHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkIDHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ShowImageHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ShowImageHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''URLHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents URLHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ClassLineHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ClassLineHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ClassCellImageHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ClassCellImageHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ClassTableHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ClassTableHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ClassCellCenterHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ClassCellCenterHiddenField As Global.System.Web.UI.WebControls.HiddenField

    '''<summary>
    '''ClassCellLastHiddenField control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ClassCellLastHiddenField As Global.System.Web.UI.WebControls.HiddenField
End Class
