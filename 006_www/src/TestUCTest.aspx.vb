''' <summary>
''' Hosts a LinkUserControl and, on its ShowLink event, reads the selected link's ID, converted to
''' Int64, and its URL from the control.
''' </summary>
Public Class TestUCTest
    Inherits System.Web.UI.Page

    Protected WithEvents LinksWebUserControl1 As Global.www.LinkUserControl

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub LinksWebUserControl1_ShowLink() Handles LinksWebUserControl1.ShowLink
        Dim LinkID As Int64 = LinksWebUserControl1.linkID
        Dim LinkURL As String = LinksWebUserControl1.LinkURL
    End Sub
End Class
