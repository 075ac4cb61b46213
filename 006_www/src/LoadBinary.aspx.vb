Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO

''' <summary>
''' Sends an attachment's file stored in the database: ?fileid= gives the file with its format,
''' ?thumb=…&amp;width=… its picture scaled to that width (PNG). Both take the ContentAttachmentID.
''' </summary>
Public Class LoadBinary
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim thumb As String = Request.QueryString("thumb")
        Dim files As Content.FilesDataTable = New ContentBLL().FilesByFileID(If(thumb, Request.QueryString("fileid")))
        If files Is Nothing OrElse files.Rows.Count = 0 Then
            Response.StatusCode = 404
        ElseIf thumb Is Nothing Then
            Response.ContentType = files(0).FileFormat
            Response.BinaryWrite(files(0).FileContent)
        Else
            Dim width As Integer = Request.QueryString("width")
            Using picture As Image = Image.FromStream(New MemoryStream(files(0).FileContent)),
                  scaled As New Bitmap(picture, width, Math.Max(1, picture.Height * width \ picture.Width)),
                  png As New MemoryStream
                scaled.Save(png, ImageFormat.Png)
                Response.ContentType = "image/png"
                png.WriteTo(Response.OutputStream)
            End Using
        End If
        Response.End()
    End Sub
End Class
