''' <summary>
''' Page hosting a LinksByLinkCategoryIDUserControl, with no load-time logic of its own.
''' </summary>
Public Class TestUCLinksByLinkCategoryID
    Inherits System.Web.UI.Page

    Protected WithEvents LinksByLinkCategoryIDUserControl1 As Global.www.LinksByLinkCategoryIDUserControl

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
