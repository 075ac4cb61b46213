''' <summary>
''' Sends a link's stored thumbnail (saved by AddNewLink or UpdateLinkThumbImage) with its type:
''' ?LinkID= from the user controls and ?linkid= from CPanel/Links.aspx, as query keys ignore case.
''' </summary>
Public Class Picture
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim links As LinksDAL.LinksDataTable = New LinksBLL().LinksByLinkID(Request.QueryString("LinkID"))
        Dim link As LinksDAL.LinksRow = If(links Is Nothing OrElse links.Rows.Count = 0, Nothing, links.Rows(0))
        If link Is Nothing OrElse link.ThumbImage Is Nothing Then
            Response.StatusCode = 404
        Else
            Response.ContentType = link.ThumbImageType
            Response.BinaryWrite(link.ThumbImage)
        End If
        Response.End()
    End Sub
End Class
