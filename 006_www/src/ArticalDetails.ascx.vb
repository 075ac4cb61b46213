''' <summary>
''' User control that shows an article's details and keeps its settings (language, article ID,
''' picture flag, CSS classes) in hidden fields, so they survive postbacks. Page_Load reads the text
''' direction from the global resource class named "Content_" plus the language value. The markup
''' calls helper functions that supply CSS class names, a horizontal-rule separator, the localized
''' "More" label and image URLs for attachments and files. Resource lookups use whatever language
''' the hidden field holds when they run. A "Detail" command from ListView1 redirects to
''' LoadBinary.aspx to serve the chosen file.
''' </summary>
Public Class ArticalDetails
    Inherits System.Web.UI.UserControl

    Public Event Details()

    Public Property language() As String
        Get
            Return HiddenFieldlanguage.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldlanguage.Value = value
        End Set
    End Property

    Public Property ArticalID() As String
        Get
            Return HiddenFieldNewsID.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldNewsID.Value = value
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

    Public Property ArticalTitleCSS() As String
        Get
            Return HiddenFieldNewsTitleCSS.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldNewsTitleCSS.Value = value
        End Set
    End Property

    Public Property ArticalBodyCSS() As String
        Get
            Return HiddenFieldNewsBrifCSS.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldNewsBrifCSS.Value = value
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

    Function More() As String
        ' Reads the "More" key from the language-specific resource class, so language "en" reads
        ' Content_en.
        Return CType(GetGlobalResourceObject("Content_" & HiddenFieldlanguage.Value, "More"), String)
    End Function

    Function CSSTitle() As String
        Return HiddenFieldNewsTitleCSS.Value
    End Function

    Function CSSBrif() As String
        Return HiddenFieldNewsBrifCSS.Value
    End Function

    Function Hr() As String

        ' The class value is HTML-encoded so a quote in the CSS setting cannot end the attribute
        ' early.
        Dim a As String = "<hr Class='" & Server.HtmlEncode(HiddenFieldLineCSS.Value) & "'/>"
        Return a
    End Function

    Function ImageCSS2() As String
        Return HiddenFieldNewsMainPicCSS.Value
    End Function


    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Sets the page direction from the "Diraction" key in the same resource class that More
        ' uses.
        LiteralPageDirection.Text = CType(GetGlobalResourceObject("Content_" & HiddenFieldlanguage.Value, "Diraction"), String)

    End Sub

    Function Detail(ByVal Description As String)
        Dim str As String = Description
        ' Description is a '#'-separated record, and the fourth field (index 3) is returned, so
        ' "a#b#c#pic.jpg" gives "pic.jpg"; fewer than four fields throws IndexOutOfRangeException.
        Dim strArray As String() = str.Split(New Char() {"#"c})
        Dim Picture As String = strArray(3)
        Return Picture
    End Function


    Public Function ImageUrl(ByVal CollectionFileID As Int64)


        Dim cBll As New ContentBll
        ' Only attachments with status True count, and the thumbnail URL is built from the first
        ' row's attachment ID; with no rows, the fallback image is returned.
        Dim dt As Content.ContentAttachmentsDataTable = cBll.ContentAttachmentsByContentIDStatus(CollectionFileID, True)
        If dt.Rows.Count > 0 Then
            Dim dr As Content.ContentAttachmentsRow = dt.Rows(0)
            Return "../LoadBinary.aspx?thumb=" & dr.ContentAttachmentID.ToString & "&width=" & ContentBll.ThumbWidth.ToString
        Else
            Return "nopic.jpg"
        End If


    End Function

    Function ImageUrlx(ByVal ID As Int64)
        Dim topicBLL As New ContentBll()
        Dim dt As Content.FilesDataTable = topicBLL.FilesByFileID(ID)
        ' Assumes the file ID exists, because an empty table makes Rows(0) throw.
        Dim dr As Content.FilesRow = dt.Rows(0)

        If dr.IsFileContentNull Then
            Return "nopic.jpg"
        End If
        Dim docBytes As Byte() = dr.FileContent
        Dim fileFormat As String = dr.FileFormat

        ' MIME checks run in order with Contains, so the first match wins; all three archive types
        ' share one icon, and images get a LoadBinary thumbnail keyed by the file ID.
        If fileFormat.Contains("application/pdf") Then
            Return "~/Cpanel/Images/pdf_128.png"
        ElseIf fileFormat.Contains("application/msword") Then
            Return "~/Cpanel/Images/word_128.png"
        ElseIf fileFormat.Contains("application/x-zip-compressed") Then
            Return "~/Cpanel/Images/Zip-silver-blue-128.png"
        ElseIf fileFormat.Contains("application/zip") Then
            Return "~/Cpanel/Images/Zip-silver-blue-128.png"
        ElseIf fileFormat.Contains("application/x-rar-compressed") Then
            Return "~/Cpanel/Images/Zip-silver-blue-128.png"
        ElseIf fileFormat.Contains("image/") Then
            Return "../LoadBinary.aspx?thumb=" & ID.ToString & "&width=" & ContentBll.ThumbWidth.ToString
        Else
            Return "~/Cpanel/Images/Unknown -128x128.png"
        End If

    End Function

    Function PictureShow() As Boolean
        ' The ShowPic text is converted with CType, so "True" and "False" parse, numeric text maps
        ' to nonzero = True, and any other text throws InvalidCastException.
        Return CType(ShowPic, Boolean)

    End Function

    Protected Sub ListView1_ItemCommand(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.ListViewCommandEventArgs) Handles ListView1.ItemCommand
        If e.CommandName = "Detail" Then
            ' The row's CommandArgument becomes the fileid query value passed to LoadBinary.aspx.
            Response.Redirect("../LoadBinary.aspx?fileid=" & e.CommandArgument.ToString)

        End If

    End Sub

End Class
