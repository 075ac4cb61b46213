' Exposes a user control whose settings (language, picture flag, CSS class names, category and
' selected article) live in hidden fields, so each value posts back with the form and is read
' again on the next request. Page_Load fetches the text direction from the language's global
' resource class, then lets an articalsid query value replace the category. The public helper
' functions return display pieces from those fields and from ContentBLL: resource text, CSS names,
' an encoded hr tag, a brief text and a thumbnail URL. When ListView1 raises a "Click" command,
' the chosen ID is stored in ArticalID before ArticalDetails is raised, so a handler can read it.
Partial Class ArticalsByCategoryID
    Inherits System.Web.UI.UserControl
    ''' <summary>
    ''' Raised with no arguments; handlers read ArticalID to learn which item was clicked.
    ''' </summary>
    Public Event ArticalDetails()


    ''' <summary>
    ''' Selects the global resource class "Content_" plus this value, so "ar" would give
    ''' "Content_ar"; it must be set before this control's Load for Page_Load to use it.
    ''' </summary>
    Public Property language() As String
        Get
            Return HiddenFieldlanguage.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldlanguage.Value = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as a string and turned into a Boolean only by PictureShow.
    ''' </summary>
    Public Property ShowPic() As String
        Get
            Return HiddenFieldShowPic.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldShowPic.Value = value
        End Set
    End Property

    Public Property ServiceTile() As String
        Get
            Return HiddenFieldSeviceName.Value

        End Get
        Set(ByVal value As String)
            HiddenFieldSeviceName.Value = value
        End Set
    End Property

    Public Property NewsTitleCSS() As String
        Get
            Return HiddenFieldNewsTitleCSS.Value

        End Get
        Set(ByVal value As String)
            HiddenFieldNewsTitleCSS.Value = value
        End Set
    End Property

    Public Property NewsBrifCSS() As String
        Get
            Return HiddenFieldNewsBrifCSS.Value

        End Get
        Set(ByVal value As String)
            HiddenFieldNewsBrifCSS.Value = value
        End Set
    End Property

    Public Property MoreHyperLinkCSS() As String
        Get
            Return HiddenFieldMoreHyperLinkCSS.Value

        End Get
        Set(ByVal value As String)
            HiddenFieldMoreHyperLinkCSS.Value = value
        End Set
    End Property

    Public Property NewsCategoryID() As String
        Get
            Return HiddenFieldNewsCategoryID.Value

        End Get
        Set(ByVal value As String)
            HiddenFieldNewsCategoryID.Value = value
        End Set
    End Property

    Public Property LineCSS() As String
        Get
            Return HiddenFieldLineCSS.Value

        End Get
        Set(ByVal value As String)
            HiddenFieldLineCSS.Value = value
        End Set
    End Property

    Public Property ImageCSS() As String
        Get
            Return HiddenFieldNewsMainPicCSS.Value

        End Get
        Set(ByVal value As String)
            HiddenFieldNewsMainPicCSS.Value = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the command argument of the last clicked item, written by ListView1_ItemCommand.
    ''' </summary>
    Public Property ArticalID() As String
        Get
            Return HiddenFieldNewsID.Value

        End Get
        Set(ByVal value As String)
            HiddenFieldNewsID.Value = value
        End Set
    End Property

    ''' <summary>
    ''' Looks up the "More" key in the language's resource class.
    ''' </summary>
    Public Function More() As String
        Return Me.GetGlobalResourceObject("Content_" & HiddenFieldlanguage.Value, "More")
    End Function

    Public Function CSSTitle() As String
        Return HiddenFieldNewsTitleCSS.Value
    End Function

    Public Function CSSBrif() As String
        Return HiddenFieldNewsBrifCSS.Value
    End Function
    ''' <summary>
    ''' The CSS name is HTML-encoded so a quote in it cannot end the class attribute early.
    ''' </summary>
    Public Function Hr() As String
        Dim str As String = "<hr Class='" & Server.HtmlEncode(HiddenFieldLineCSS.Value) & "'/>"
        Return str
    End Function
    Public Function ImageCSS2() As String
        Return HiddenFieldNewsMainPicCSS.Value
    End Function

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The "Diraction" key is read from the same resource class as More.
        LiteralPageDirection.Text = Me.GetGlobalResourceObject("Content_" & HiddenFieldlanguage.Value, "Diraction")
        ' The articalsid query value, where given, is the category to list; without it the value
        ' set earlier through NewsCategoryID stays.
        If Request.QueryString("articalsid") IsNot Nothing Then HiddenFieldNewsCategoryID.Value = Request.QueryString("articalsid")
    End Sub

    ''' <summary>
    ''' Returns the text before the first '#', so "Intro#Body" gives "Intro"; text with no '#' comes
    ''' back whole, and a Nothing Description throws.
    ''' </summary>
    Public Function Detail(ByVal Description As String)
        Dim Br As String
        Br = Description
        Dim myrray As String() = Br.Split("#")
        Detail = myrray(0)
    End Function


    ''' <summary>
    ''' Uses only the first active attachment of the given content ID.
    ''' </summary>
    Public Function ImageUrl(ByVal CollectionFileID As Long)
        Dim cb As New ContentBLL
        Dim CTD As Content.ContentAttachmentsDataTable = cb.ContentAttachmentsByContentIDStatus(CollectionFileID, True)
        If CTD.Rows.Count > 0 Then
            Dim CTR As Content.ContentAttachmentsRow = CTD.Rows(0)
            ' With attachment ID 42 and a ThumbWidth of 100 this gives
            ' "../LoadBinary.aspx?thumb=42&width=100".
            Return "../LoadBinary.aspx?thumb=" & CTR.ContentAttachmentID.ToString & "&width=" & ContentBLL.ThumbWidth.ToString
        Else
            ' Used when the content has no active attachment.
            Return "nopic.jpg"
        End If
    End Function

    Public Function PictureShow() As Boolean
        ' CBool accepts "True"/"False" and numeric text ("0" is False, any other number True); an
        ' empty or other string throws.
        Return CBool(ShowPic)
    End Function
    Protected Sub ListView1_ItemCommand(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ListViewCommandEventArgs) Handles ListView1.ItemCommand
        If e.CommandName = "Click" Then
            ' ArticalID is set before the event so handlers see the new value.
            Me.ArticalID = e.CommandArgument
            RaiseEvent ArticalDetails()
        End If

    End Sub
End Class
