Option Strict On
Option Explicit On


Partial Public Class Projects
    Inherits Global.System.Web.UI.Page

End Class
