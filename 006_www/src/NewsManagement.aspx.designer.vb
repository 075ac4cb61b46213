Partial Public Class News
    Inherits System.Web.UI.Page

End Class
