''' <summary>
''' Shows the content user controls with the settings of its query string: lang (fa, en, ar),
''' news and articals (service titles), newsid and articalsid (groups, which the group lists read
''' themselves), item (a news item: NewsDetails, SingleImage, GalleryRowStyle), artical (an
''' article: ArticalDetails) and pos=Bottom (SingleImage's title under the picture).
''' </summary>
Public Class Show
    Inherits System.Web.UI.Page

    Protected WithEvents NewsByCategoryID1 As NewsByCategoryID
    Protected WithEvents CompleteNewsList1 As CompleteNewsList
    Protected WithEvents NewsDetails1 As NewsDetails
    Protected WithEvents SingleImage1 As SingleImage
    Protected WithEvents GalleryRowStyle1 As GalleryRowStyle
    Protected WithEvents ArticalsByCategoryID1 As ArticalsByCategoryID
    Protected WithEvents CompleteArticals1 As CompleteArticals
    Protected WithEvents ArticalDetails1 As ArticalDetails

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If IsPostBack Then Return
        For Each userControl As Object In New Object() {NewsByCategoryID1, CompleteNewsList1, NewsDetails1, SingleImage1, GalleryRowStyle1, ArticalsByCategoryID1, CompleteArticals1, ArticalDetails1}
            userControl.language = If(Request.QueryString("lang"), "fa")
        Next
        NewsByCategoryID1.ServiceTile = Request.QueryString("news")
        CompleteNewsList1.ServiceTile = Request.QueryString("news")
        ArticalsByCategoryID1.ServiceTile = Request.QueryString("articals")
        CompleteArticals1.ServiceTile = Request.QueryString("articals")
        ArticalDetails1.ArticalID = Request.QueryString("artical")
        Dim item As String = Request.QueryString("item")
        NewsDetails1.NewsID = item
        GalleryRowStyle1.ContentID = item
        If Not String.IsNullOrEmpty(item) Then
            SingleImage1.Title = ContentRow(item).Title
            SingleImage1.ImageURL = NewsDetails1.ImageUrl(item)
        End If
        SingleImage1.TitlePosision = If(Request.QueryString("pos") = "Bottom", SingleImage.TitleMode.Bottom, SingleImage.TitleMode.Top)
        SingleImage1.DataBind()
    End Sub

    Private Function ContentRow(ByVal id As String) As Content.ContentsRow
        Return New ContentBLL().ContentsByContentID(id).Rows(0)
    End Function

    ''' <summary>A More link opens the item (key item or artical) together with its group's list.</summary>
    Private Sub Open(ByVal key As String, ByVal id As String, ByVal groupKey As String)
        Dim query As NameValueCollection = HttpUtility.ParseQueryString(Request.Url.Query)
        query(key) = id
        query(groupKey) = ContentRow(id).ContentCategoryID.ToString
        Response.Redirect("Show.aspx?" & query.ToString)
    End Sub

    Protected Sub NewsByCategoryID1_NewsDetails() Handles NewsByCategoryID1.NewsDetails
        Open("item", NewsByCategoryID1.NewsID, "newsid")
    End Sub

    Protected Sub CompleteNewsList1_NewsDetails() Handles CompleteNewsList1.NewsDetails
        Open("item", CompleteNewsList1.NewsID, "newsid")
    End Sub

    Protected Sub ArticalsByCategoryID1_ArticalDetails() Handles ArticalsByCategoryID1.ArticalDetails
        Open("artical", ArticalsByCategoryID1.ArticalID, "articalsid")
    End Sub

    Protected Sub CompleteArticals1_ArticalDetails() Handles CompleteArticals1.ArticalDetails
        Open("artical", CompleteArticals1.ArticalID, "articalsid")
    End Sub
End Class
