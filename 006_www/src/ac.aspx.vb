' Serves a page with a grid and two helpers: cid turns a content id into that item's title, and n
' turns an id into a dea.aspx link; a "tick" row command passes the row's argument as an id to
' updatecomment with True.
Imports System.Web.UI
Partial Public Class ac
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
    Public Function cid(ByVal id As Long) As String
        Dim c As New ContentBLL
        Dim dt As Content.ContentsDataTable = c.ContentsByContentID(id)
        If dt.Rows.Count > 0 Then
            ' Only the first matching row is read, even if the lookup returns several.
            Dim dr As Content.ContentsRow = dt.Rows(0)
            Return dr.Title
        Else

        End If
    End Function
    Public Function n(ByVal id As Long) As String
        Return "dea.aspx?id=" & id.ToString
    End Function

    Protected Sub GridView1_RowCommand(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.GridViewCommandEventArgs) Handles GridView1.RowCommand
        If e.CommandName = "tick" Then
            Dim ta As New VALVITIXTableAdapters.GARREBEX_ContentCommentsTableAdapter
            ta.updatecomment(True, CLng(e.CommandArgument))
            ' Rebinding reloads the grid so the updated row shows at once.
            GridView1.DataBind()
        End If
    End Sub
End Class
