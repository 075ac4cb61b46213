Option Strict On
Option Explicit On

Partial Public Class SingleImage
    
    '''<summary>
    '''LiteralPageDirection control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LiteralPageDirection As Global.System.Web.UI.WebControls.Literal
    
    '''<summary>
    '''LabelTopTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelTopTitle As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''Image1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''LabelBottomTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelBottomTitle As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''LabelDescription control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelDescription As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''HiddenFieldTableStyle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldTableStyle As Global.System.Web.UI.WebControls.HiddenField
    
    '''<summary>
    '''HiddenFieldTitlePossision control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldTitlePossision As Global.System.Web.UI.WebControls.HiddenField
    
    '''<summary>
    '''HiddenFieldTitleCSS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldTitleCSS As Global.System.Web.UI.WebControls.HiddenField
    
    '''<summary>
    '''HiddenFieldToolTip control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldToolTip As Global.System.Web.UI.WebControls.HiddenField
    
    '''<summary>
    '''HiddenFieldTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldTitle As Global.System.Web.UI.WebControls.HiddenField
    
    '''<summary>
    '''HiddenFieldlanguage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HiddenFieldlanguage As Global.System.Web.UI.WebControls.HiddenField
End Class
