' Provides a news list control whose display settings (language, CSS classes, picture and archive
' flags, selected news ID) are kept in hidden fields, so they travel with the form and survive
' postbacks. The language value picks the global resource file "Content_" plus the language, which
' supplies the text direction on load and the "More" caption. The list calls the helper functions
' below to shorten descriptions, build thumbnail URLs and apply the stored CSS. When an item's
' "Click" command fires, the control records that item's ID and raises NewsDetails so the hosting
' page can show it.
Imports System.Web.UI

Public Class CompleteNewsList
    Inherits System.Web.UI.UserControl
    Public Sub New()

    End Sub
    Public Event NewsDetails()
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
    Public Property NewsID() As String
        Get
            Return HiddenFieldNewsID.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldNewsID.Value = value
        End Set
    End Property
    Public Property ShowArchive() As String
        Get
            Return HiddenFieldIsArchive.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldIsArchive.Value = value
        End Set
    End Property


    ''' <summary>
    ''' Reads the "More" entry from the resource file for the current language, so language "en"
    ''' reads key "More" from "Content_en".
    ''' </summary>
    Public Function More() As String
        Return Me.GetGlobalResourceObject("Content_" + HiddenFieldlanguage.Value, "More")
    End Function
    Public Function CSSTitle() As String
        Return HiddenFieldNewsTitleCSS.Value
    End Function
    Public Function CSSBrif() As String
        Return HiddenFieldNewsBrifCSS.Value
    End Function
    ''' <summary>
    ''' The stored class is HTML-encoded before it is placed in the class attribute, so a quote in
    ''' the value cannot end the attribute early.
    ''' </summary>
    Public Function Hr() As String
        Dim x As String = "<hr Class='" & Server.HtmlEncode(HiddenFieldLineCSS.Value) & "'/>"
        Return x
    End Function
    Public Function ImageCSS2() As String
        Return HiddenFieldNewsMainPicCSS.Value
    End Function
    ''' <summary>
    ''' Looks up the "Diraction" entry from the current language's resource file on every load,
    ''' including postbacks.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LiteralPageDirection.Text = Me.GetGlobalResourceObject("Content_" + HiddenFieldlanguage.Value, "Diraction")
    End Sub


    ''' <summary>
    ''' Returns only the text before the first '#', so "Intro#Full body" gives "Intro". Text with no
    ''' '#' comes back whole, and an empty string gives an empty string. A Nothing description
    ''' throws.
    ''' </summary>
    Function Detail(ByVal Description As String)
        Dim des As String
        Dim words As String() = Description.Split("#"c)
        des = words(0)
        Return des
    End Function
    ''' <summary>
    ''' Uses the first attachment that ContentAttachmentsByContentIDStatus returns with status True.
    ''' For attachment ID 42 the result is "../LoadBinary.aspx?thumb=42&amp;width=" followed by
    ''' ContentBLL.ThumbWidth. With no rows the result is "nopic.jpg".
    ''' </summary>
    Function ImageUrl(ByVal CollectionFileID As Int64)
        Dim Pictures As New ContentBLL

        Dim Gallerys As Content.ContentAttachmentsDataTable = Pictures.ContentAttachmentsByContentIDStatus(CollectionFileID, True)

        If Gallerys.Rows.Count > 0 Then
            Dim Gallery As Content.ContentAttachmentsRow = Gallerys.Rows(0)
            Return "../LoadBinary.aspx?thumb=" + Gallery.ContentAttachmentID.ToString + "&width=" + ContentBLL.ThumbWidth.ToString
        Else
            Return "nopic.jpg"
        End If
    End Function
    ''' <summary>
    ''' ShowPic is a string converted to Boolean here, so it must hold text VB can convert, such as
    ''' "True" or "False".
    ''' </summary>
    Public Function PictureShow() As Boolean

        Return ShowPic

    End Function
    Protected Sub ListView1_ItemCommand(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ListViewCommandEventArgs) Handles ListView1.ItemCommand
        If e.CommandName = "Click" Then
            ' NewsID is set before the event is raised so handlers of NewsDetails can read the
            ' chosen item's ID from it.
            NewsID = e.CommandArgument
            RaiseEvent NewsDetails()

        End If
    End Sub
End Class
