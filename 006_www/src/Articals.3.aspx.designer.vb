Partial Public Class Articals
    Inherits Global.System.Web.UI.Page

End Class
