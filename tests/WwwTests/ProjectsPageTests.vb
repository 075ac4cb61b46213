''' <summary>
''' CPanel/Projects.aspx, the projects' control panel (owner signature "projects", editors Editor1
''' and EditorAttachmentDetailx): the content page tests, and the picture that Editor1 takes into
''' its text.
''' </summary>
<Collection("site")>
Public Class ProjectsPageTests
    Inherits ContentPanelPageTests

    Public Sub New()
        MyBase.New("Projects.aspx", "projects", "Editor1", "EditorAttachmentDetailx")
    End Sub

    <Fact>
    Public Sub PictureIsAddedToTheEditorsTextAndAnotherFileRefused()
        PictureIsAddedToEditor1AndAnotherFileRefused()
    End Sub
End Class
