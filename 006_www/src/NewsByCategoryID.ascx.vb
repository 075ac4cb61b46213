' Renders the news of one category as a user control and tells the host page which item was
' chosen. Every setting is kept in a hidden field, so values the host page sets come back with the
' posted form on postbacks. Public helper functions supply rendering values: a localized "More"
' text, a styled rule, a thumbnail link, the title part of a description and whether to show
' pictures. On load, the page direction is read from resources and a "newsid" query value may
' replace the category. A "Click" item command stores the chosen ID in NewsID, then raises
' NewsDetails.
Imports System.Web.UI

Public Class NewsByCategoryID
    Inherits System.Web.UI.UserControl
    ''' <summary>
    ''' Has no arguments, so handlers read NewsID, which ListView1_ItemCommand sets just before
    ''' raising it.
    ''' </summary>
    Public Event NewsDetails()


#Region "Properties"
    ''' <summary>
    ''' Each property here only reads or writes one hidden field, so a value lasts only as long as
    ''' that field is posted back.
    ''' </summary>
    Public Property language() As String
        Get
            Return HiddenFieldlanguage.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldlanguage.Value = value
        End Set
    End Property
    Public Property ShowPic As String
        Get
            Return HiddenFieldShowPic.Value
        End Get
        Set(value As String)
            HiddenFieldShowPic.Value = value
        End Set
    End Property

    ''' <summary>
    ''' Backed by HiddenFieldSeviceName.
    ''' </summary>
    Public Property ServiceTile As String
        Get
            Return HiddenFieldSeviceName.Value
        End Get
        Set(value As String)
            HiddenFieldSeviceName.Value = value
        End Set
    End Property
    Public Property NewsTitleCSS As String
        Get
            Return HiddenFieldNewsTitleCSS.Value
        End Get
        Set(value As String)
            HiddenFieldNewsTitleCSS.Value = value
        End Set
    End Property
    Public Property NewsBrifCSS As String
        Get
            Return HiddenFieldNewsBrifCSS.Value
        End Get
        Set(value As String)
            HiddenFieldNewsBrifCSS.Value = value
        End Set
    End Property

    Public Property MoreHyperLinkCSS As String
        Get
            Return HiddenFieldMoreHyperLinkCSS.Value
        End Get
        Set(value As String)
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
    Public Property LineCSS As String
        Get
            Return HiddenFieldLineCSS.Value
        End Get
        Set(value As String)
            HiddenFieldLineCSS.Value = value
        End Set
    End Property

    ''' <summary>
    ''' Backed by HiddenFieldIsArchive.
    ''' </summary>
    Public Property ShowArchive As String
        Get
            Return HiddenFieldIsArchive.Value
        End Get
        Set(value As String)
            HiddenFieldIsArchive.Value = value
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
#End Region
    Public Function More() As String
        ' The resource class name comes from the language, so language "en" reads key "More" from
        ' "Content_en".
        Return CStr(GetGlobalResourceObject("Content_" & HiddenFieldlanguage.Value, "More"))
    End Function
    Public Function CSSTitle() As String
        Return HiddenFieldNewsTitleCSS.Value
    End Function
    Public Function CSSBrif() As String
        Return HiddenFieldNewsBrifCSS.Value
    End Function
    Public Function Hr() As String
        ' The class is HTML-encoded so a quote in the CSS value can't close the attribute early.
        Dim spa As String = "<hr Class='" & Server.HtmlEncode(HiddenFieldLineCSS.Value) & "'/>"
        Return spa
    End Function
    Function ImageCSS2() As String
        Return HiddenFieldNewsMainPicCSS.Value
    End Function

    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' Runs on every load, postbacks included; the key is spelled "Diraction" in the resources.
        LiteralPageDirection.Text = CStr(GetGlobalResourceObject("Content_" & HiddenFieldlanguage.Value, "Diraction"))
        ' The "newsid" query value, where given, is the category to list; without it the category
        ' ID the host page set stays.
        If Request.QueryString("newsid") IsNot Nothing Then HiddenFieldNewsCategoryID.Value = Request.QueryString("newsid")
    End Sub

    Public Function Detail(ByVal Description As String) As Object

        Dim NewsBrif As String = Description

        ' Only the text before the first '#' is kept: "Title#Body" gives "Title", and text without
        ' '#' is returned whole. A Nothing Description throws on Split.
        Dim arrNBrif As String() = NewsBrif.Split("#"c)

        Dim newsTitle As String = arrNBrif(0)

        Return newsTitle
    End Function

    Public Function ImageUrl(ByVal CollectionFileID As Int64) As Object

        Dim oBll As New ContentBLL
        ' Only attachments passed True for status are fetched, and only the first row is used.
        Dim oData As Content.ContentAttachmentsDataTable = oBll.ContentAttachmentsByContentIDStatus(CollectionFileID, True)

        If oData.Rows.Count > 0 Then
            Dim oRow As Content.ContentAttachmentsRow = oData.Rows(0)
            Dim spa As String

            ' For attachment 42 this gives "../LoadBinary.aspx?thumb=42&width=" followed by
            ' ContentBLL.ThumbWidth, a path one folder up.
            spa = "../LoadBinary.aspx?thumb=" & oRow.ContentAttachmentID.ToString & "&width=" & ContentBLL.ThumbWidth.ToString
            Return spa

        Else
            ' Returned when the item has no such attachment.
            Return "nopic.jpg"
        End If
    End Function

    Public Function PictureShow() As Boolean
        Dim sp As Boolean
        ' CBool accepts "True"/"False" in any case or numeric text; other text throws
        ' InvalidCastException.
        sp = CBool(ShowPic)
        Return sp
    End Function

    Protected Sub ListView1_ItemCommand(sender As Object, e As System.Web.UI.WebControls.ListViewCommandEventArgs) Handles ListView1.ItemCommand

        ' Commands with any other name are ignored.
        If e.CommandName = "Click" Then

            ' Set before the event so handlers see the chosen item's ID.
            Me.NewsID = CStr(e.CommandArgument)
            RaiseEvent NewsDetails()

        End If
    End Sub

End Class
