''' <summary>
''' CPanel/News.aspx, the news control panel (owner signature "news", editors Editor1 and
''' EditorAttachmentDetailx): the content page's jobs (ContentPanelPageTests), and the picture that
''' Editor1 takes into its text.
''' </summary>
<Collection("site")>
Public Class NewsPageTests
    Inherits ContentPanelPageTests

    Public Sub New()
        MyBase.New("News.aspx", "news", "Editor1", "EditorAttachmentDetailx")
    End Sub

    <Fact>
    Public Sub PictureIsAddedToTheEditorsTextAndAnotherFileRefused()
        Dim Group As www.Content.ContentCategoriesRow = Nothing
        Dim b = ItemsPage(Group)
        Upload(b, "ButtonImgforEditor", "FileUpload1", "p.txt", Png, "Editor1", "text")
        Assert.True(Shown(b, "LabelWrongImage1"))
        Upload(b, "ButtonImgforEditor", "FileUpload1", "p.png", Png)
        Assert.Equal("text<img src=""data:image/png;base64," & Convert.ToBase64String(Png) & """ />", b.Fields()("Editor1"))
    End Sub
End Class
