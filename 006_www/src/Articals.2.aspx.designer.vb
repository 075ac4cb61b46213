Option Strict On
Option Explicit On


Partial Public Class Articals
    Inherits Global.System.Web.UI.Page

End Class
