' Stand-ins for the rich-text editors Winthusiasm.HtmlEditor and AjaxControlToolkit's HTMLEditor, which no
' package registry serves here: a plain multi-line editing box whose text posts back through the property
' that the pages read and set (Text for HtmlEditor, Content for Editor).
Imports System.Web.UI.WebControls

Namespace Winthusiasm.HtmlEditor
    Public Class HtmlEditor
        Inherits TextBox
        Public Sub New()
            TextMode = TextBoxMode.MultiLine
        End Sub
    End Class
End Namespace

Namespace AjaxControlToolkit.HTMLEditor
    Public Class Editor
        Inherits TextBox
        Public Sub New()
            TextMode = TextBoxMode.MultiLine
        End Sub

        Public Property Content() As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property
    End Class
End Namespace
