''' <summary>
''' Page holding one user control field and an empty load handler.
''' </summary>
Public Class WebForm1
    Inherits System.Web.UI.Page

    Protected WithEvents WebUserControl11 As Global.System.Web.UI.UserControl

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
