''' <summary>
''' CPanel/outcry.aspx, the tenders' control panel (owner signature "tender", HtmlEditor editors
''' EditorNewsDetails and EditorAttachmentDetail): the content page's jobs (ContentPanelPageTests).
''' </summary>
<Collection("site")>
Public Class OutcryPageTests
    Inherits ContentPanelPageTests

    Public Sub New()
        MyBase.New("outcry.aspx", "tender", "EditorNewsDetails", "EditorAttachmentDetail")
    End Sub
End Class
