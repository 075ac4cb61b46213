''' <summary>
''' CPanel/Articals.aspx, the articles' control panel (owner signature "articals", editors
''' EditorNewsDetails and EditorAttachmentDetail): the content page tests.
''' </summary>
<Collection("site")>
Public Class ArticalsPageTests
    Inherits ContentPanelPageTests

    Public Sub New()
        MyBase.New("Articals.aspx", "articals", "EditorNewsDetails", "EditorAttachmentDetail")
    End Sub
End Class
