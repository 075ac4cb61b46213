''' <summary>
''' Shows a thumbnail gallery for one content item, keeping the item ID and language in hidden
''' fields across postbacks. Setting ContentID rebinds ListView1 at once, and Page_Load rebinds it
''' on every load and sets the text direction from the language's resource file. LoadPic builds a
''' thumbnail URL from an attachment ID and ContentBLL.ThumbWidth.
''' </summary>
Public Class GalleryRowStyle
    Inherits System.Web.UI.UserControl

    Public Property language() As String
        Get
            Return HiddenFieldLanguage.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldLanguage.Value = value
        End Set
    End Property

    Public Property ContentID() As String
        Get
            Return HiddenFieldContentID.Value
        End Get
        Set(ByVal value As String)
            Me.HiddenFieldContentID.Value = value
            ListView1.DataBind()

        End Set
    End Property
    Function Lang()
        Return HiddenFieldLanguage.Value
    End Function
    Function LoadPic(ByVal ID As Int64)
        Return "../LoadBinary.aspx?thumb=" + ID.ToString + "&width=" + ContentBLL.ThumbWidth.ToString
    End Function


    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ListView1.DataBind()
        LiteralPageDirection.Text = Me.GetGlobalResourceObject("Content_" + HiddenFieldLanguage.Value, "Diraction")
    End Sub

End Class
