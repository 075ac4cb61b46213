Option Strict On
Option Explicit On

Partial Public Class Projects
    Inherits System.Web.UI.Page

End Class
