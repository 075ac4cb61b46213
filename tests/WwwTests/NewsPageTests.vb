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
        PictureIsAddedToEditor1AndAnotherFileRefused()
    End Sub
End Class
