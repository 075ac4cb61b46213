' Renders one news item's details. Settings such as language, category, news ID and CSS class
' names are kept in hidden fields, so they travel with each postback, and small helper functions
' return them as strings. Page_Load fills the text-direction literal from a language-specific
' global resource, and More reads the "More" caption the same way. ImageUrl looks up a content
' item's first attachment through ContentBLL and builds a thumbnail link to LoadBinary.aspx,
' falling back to nopic.jpg. ImageUrlx builds the same link directly from an attachment ID.
Imports Content
Imports System.Web.UI

Public Class NewsDetails
    Inherits System.Web.UI.UserControl
    Public Event NewsDetails()
    ''' <summary>
    ''' Each property here stores its value in a hidden field instead of a private variable, so the
    ''' value is posted with the form and is available again after a postback.
    ''' </summary>
    Public Property language() As String
        Get
            Return HiddenFieldlanguage.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldlanguage.Value = value
        End Set
    End Property
    Public Property ShowPic() As String
        Get
            Return HiddenFieldShowPic.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldShowPic.Value = value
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
    ''' <summary>
    ''' Uses the same hidden field that CSSBrif returns, so both names read one value.
    ''' </summary>
    Public Property NewsBodyCSS() As String
        Get
            Return HiddenFieldNewsBrifCSS.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldNewsBrifCSS.Value = value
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
    ''' <summary>
    ''' Shares its hidden field with ImageCSS2, so setting one changes what the other returns.
    ''' </summary>
    Public Property ImageCSS() As String
        Get
            Return HiddenFieldNewsMainPicCSS.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldNewsMainPicCSS.Value = value
        End Set
    End Property
    Public Property NewsID() As String
        Get
            Return HiddenFieldNewsID.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldNewsID.Value = value
        End Set
    End Property

    Function More() As String
        Dim obj As String
        ' The resource class name is built from the language, so language "en" reads key More from
        ' Content_en. With an empty language the class name is just "Content_".
        obj = GetGlobalResourceObject("Content_" & HiddenFieldlanguage.Value, "More")
        Return obj
    End Function
    Function CSSTitle() As String
        Return HiddenFieldNewsTitleCSS.Value
    End Function
    Function CSSBrif() As String
        Return HiddenFieldNewsBrifCSS.Value
    End Function
    Function Hr() As String
        ' The line CSS value goes into the markup HTML-encoded, inside single quotes.
        Dim strg As String = "<hr Class='" & Server.HtmlEncode(HiddenFieldLineCSS.Value) & "'/>"
        Return strg
    End Function

    Function ImageCSS2() As String
        Return HiddenFieldNewsMainPicCSS.Value
    End Function

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LiteralPageDirection.Text = GetGlobalResourceObject("Content_" & HiddenFieldlanguage.Value, "Diraction")
    End Sub

    ''' <summary>
    ''' Returns the fourth part after splitting on '#', so "a#b#c#d#e" yields "d". Text with fewer
    ''' than three '#' characters makes the index lookup throw.
    ''' </summary>
    Function Detail(ByVal Description As String)
        Dim dwg As String = Description
        Dim jayz As String = ""
        jayz = dwg.Split("#"c)(3)
        Return jayz
    End Function
    Public Function ImageUrl(ByVal CollectionFileID As Long)
        Dim myContentBLL As New ContentBLL
        Dim CollectionFileCDT As Content.ContentAttachmentsDataTable = myContentBLL.ContentAttachmentsByContentIDStatus(CollectionFileID, True)
        Dim CollectionFileCR As Content.ContentAttachmentsRow
        ' Only the first returned attachment row is used. With no rows the method returns the
        ' relative fallback nopic.jpg instead of a LoadBinary link.
        If CollectionFileCDT.Rows.Count > 0 Then
            CollectionFileCR = CollectionFileCDT.Rows(0)
            ' For attachment ID 42 this gives ../LoadBinary.aspx?thumb=42&width= followed by the
            ' value of ContentBLL.ThumbWidth.
            Return "../LoadBinary.aspx?thumb=" & CollectionFileCR.ContentAttachmentID.ToString & "&width=" & ContentBLL.ThumbWidth.ToString
        Else
            Return "nopic.jpg"
        End If

    End Function
    Public Function ImageUrlx(ByVal ID As Long)
        Return "../LoadBinary.aspx?thumb=" & ID.ToString & "&width=" & ContentBLL.ThumbWidth.ToString
    End Function
    ''' <summary>
    ''' ShowPic is text, so the return converts it to Boolean. Text such as True or False converts;
    ''' other text throws.
    ''' </summary>
    Function PictureShow() As Boolean
        Return ShowPic
    End Function
End Class
