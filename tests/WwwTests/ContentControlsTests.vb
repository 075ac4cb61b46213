Imports System.Text
Imports System.Text.RegularExpressions
Imports www

''' <summary>A news group of six items (the first with a photo and a text file) and an articles group of one item with a text file, entered through ContentBLL.</summary>
Public Class ContentControlsData
    ''' <summary>
    ''' A random 12-character suffix that goes into every title, service name and attachment
    ''' description the fixture makes, so that each test can pick out its own rows in a shared
    ''' database.
    ''' </summary>
    Public ReadOnly Tag As String = Guid.NewGuid.ToString("N").Substring(0, 12)
    ''' <summary>
    ''' The picture attached to the first news item. LoadBinarySendsTheFileAndAThumbnailOfItsPicture
    ''' compares the download with these exact bytes.
    ''' </summary>
    Public ReadOnly Photo As Byte() = Convert.FromBase64String("iVBORw0KGgoAAAANSUhEUgAAACgAAAAUCAIAAABwJOjsAAAAJElEQVR42mOQizoxIIhh1OJRi0ctHrV41OJRi0ctHrV45FgMAJsP6C72yhMzAAAAAElFTkSuQmCC")
    ''' <summary>
    ''' The IDs of the six news items in the order they were inserted, so News(0) is "news 1".
    ''' </summary>
    Public ReadOnly News As New List(Of Long)
    Public NewsGroup, ArticalGroup, Artical, PhotoID, NotesID, ArticalNotesID As Long

    ''' <summary>
    ''' xUnit builds this fixture once for ContentControlsTests, so all of its tests share these
    ''' rows. Each group is made before its items, and each item before its attachments, because
    ''' every insert needs the ID the step before returned.
    ''' </summary>
    Public Sub New()
        Dim bll As New ContentBLL
        NewsGroup = Group(bll, "news")
        For i = 1 To 6
            ' Each item's Detail is a '#'-separated text, for example "brief 3#a#b#<p>body 3</p>".
            ' The list controls are expected to show the "brief" part and the details control the
            ' "<p>body</p>" part.
            News.Add(bll.InsertNewContentReturnScopeIdentity(NewsGroup, "news " & i & " " & Tag, "brief " & i & "#a#b#<p>body " & i & "</p>", Date.Now, Nothing, Nothing, i, 0, Nothing, False, True))
        Next
        ' Only News(0) gets attachments. It gets the photo, which the lists, SingleImage and the
        ' gallery show, and a text file, which NewsDetails links for download.
        PhotoID = Attach(bll, News(0), "photo", Photo, "image/png")
        NotesID = Attach(bll, News(0), "notes", Encoding.UTF8.GetBytes("news notes " & Tag), "text/plain")
        ArticalGroup = Group(bll, "articals")
        Artical = bll.InsertNewContentReturnScopeIdentity(ArticalGroup, "artical " & Tag, "lead#a#b#<p>artical body</p>", Date.Now, Nothing, Nothing, 1, 0, Nothing, False, True)
        ArticalNotesID = Attach(bll, Artical, "paper", Encoding.UTF8.GetBytes("artical paper " & Tag), "text/plain")
    End Sub

    ''' <summary>
    ''' Registers a service titled Service(owner) with owner as its signature, reads it back by that
    ''' title to get its ID, and makes one group under it. For example, owner "news" gives the
    ''' service "news &lt;Tag&gt;" and the group "group &lt;Tag&gt;".
    ''' </summary>
    Private Function Group(ByVal bll As ContentBLL, ByVal owner As String) As Long
        bll.InsertNewService(Service(owner), owner, True, 0, Nothing)
        Dim services As Content.ContentServicesDataTable = bll.ContentServiceByServiceTitle(Service(owner))
        Return bll.InsertNewContentCategoryReturnScopeIdentity(services(0).ContentServiceID, Nothing, "group " & Tag, Nothing, 0, True, 0, Nothing)
    End Function

    Private Function Attach(ByVal bll As ContentBLL, ByVal id As Long, ByVal title As String, ByVal file As Byte(), ByVal format As String) As Long
        ' The insert returns no ID, so the new attachment is found again among the item's
        ' attachments by its title. Single throws unless exactly one attachment on the item has
        ' that title.
        Assert.Equal(1, bll.AddNewFileAttachmentDataBaseMode(title, title & " " & Tag, id, 0, Nothing, 1, True, file, format, False))
        Dim rows As Content.ContentAttachmentsDataTable = bll.ContentAttachmentsByContentID(id)
        Return rows.Single(Function(r) r.Title = title).ContentAttachmentID
    End Function

    Public Function Service(ByVal owner As String) As String
        Return owner & " " & Tag
    End Function

    ''' <summary>The host page with the test's services and the given settings.</summary>
    Public Function Show(ByVal settings As String) As String
        ' The service names hold a space, so they are escaped. The settings are appended as they
        ' are, so callers must pass ready query text such as "lang=fa&newsid=12".
        Return "UserControls/Show.aspx?news=" & Uri.EscapeDataString(Service("news")) & "&articals=" & Uri.EscapeDataString(Service("articals")) & "&" & settings
    End Function
End Class

<Collection("site")>
Public Class ContentControlsTests
    Implements IClassFixture(Of ContentControlsData)
    Private ReadOnly d As ContentControlsData

    Public Sub New(ByVal data As ContentControlsData)
        d = data
    End Sub

    ''' <summary>The part of the page that a control (by its ID on Show.aspx) rendered.</summary>
    Private Shared Function Part(ByVal b As Browser, ByVal id As String) As String
        ' Show.aspx puts an <h2> with each control's name above it. The ID loses its trailing '1'
        ' characters ("NewsDetails1" becomes "NewsDetails"), and the lazy match runs to the next
        ' heading or the form's end. An absent heading yields "".
        Return Regex.Match(b.Html, "<h2>" & id.TrimEnd("1"c) & "</h2>(.*?)(<h2>|</form>)", RegexOptions.Singleline).Groups(1).Value
    End Function

    ''' <summary>Clicks the first postback link whose target starts with prefix.</summary>
    Private Shared Sub Click(ByVal b As Browser, ByVal prefix As String)
        ' Postback links render their targets with HTML-encoded quotes (&#39;). The capture runs
        ' from the prefix to the next '&', which is the closing quote. If no link matches, an
        ' empty target is posted.
        b.PostBack(Regex.Match(b.Html, "__doPostBack\(&#39;(" & Regex.Escape(prefix) & "[^&]*)&#39;").Groups(1).Value)
    End Sub

    ''' <summary>The first item's More link reloads the page with the item (setting) shown in the details control.</summary>
    Private Shared Sub MoreOpens(ByVal b As Browser, ByVal list As String, ByVal setting As String, ByVal details As String, ByVal body As String)
        ' ctl01 is the first data row of the control's ListView1, so this clicks the More link of
        ' the first item listed.
        Click(b, list & "$ListView1$ctl01$LinkButtonMore")
        Assert.Contains(setting, b.Url)
        Assert.Contains(body, Part(b, details))
    End Sub

    <Fact>
    Public Sub NewsByCategoryIDListsTheGroupInPersianAndItsMoreLinkOpensTheItem()
        Dim b As New Browser
        b.Open(d.Show("lang=fa&newsid=" & d.NewsGroup))
        Dim list = Part(b, "NewsByCategoryID1")
        Assert.Contains("dir=""rtl""", list)
        ' In the src attribute, "&" is rendered as "&amp;". The list's picture is a 100-wide
        ' thumbnail of the photo attached to News(0).
        Assert.Contains("src=""../LoadBinary.aspx?thumb=" & d.PhotoID & "&amp;width=100""", list)
        Assert.Contains("brief 1", list)
        ' The Persian More link. CompleteNewsListPagesInEnglish checks the English one.
        Assert.Contains(">ادامه</a>", list)
        MoreOpens(b, "NewsByCategoryID1", "item=" & d.News(0), "NewsDetails1", "<p>body 1</p>")
    End Sub

    <Fact>
    Public Sub CompleteNewsListPagesInEnglish()
        Dim b As New Browser
        b.Open(d.Show("lang=en"))
        Dim list = Part(b, "CompleteNewsList1")
        Assert.Contains("dir=""ltr""", list)
        Assert.Contains(">More</a>", list)
        Assert.Contains("news 5 " & d.Tag, list)
        ' The English list's first page must show news 5 but not news 6. The next page must show
        ' news 6 and no longer news 1.
        Assert.DoesNotContain("news 6 " & d.Tag, list)
        ' Matches the first DataPager postback link of the list.
        Click(b, "CompleteNewsList1$DataPager$")
        Assert.Contains("news 6 " & d.Tag, Part(b, "CompleteNewsList1"))
        Assert.DoesNotContain("news 1 " & d.Tag, Part(b, "CompleteNewsList1"))
    End Sub

    <Fact>
    Public Sub NewsDetailsShowsTheItemWithAttachmentsToDownload()
        Dim b As New Browser
        b.Open(d.Show("item=" & d.News(0)))
        Dim details = Part(b, "NewsDetails1")
        Assert.Contains("<p>body 1</p>", details)
        Assert.Contains("notes " & d.Tag, details)
        Dim link = "../LoadBinary.aspx?fileid=" & d.NotesID
        Assert.Contains("href=""" & link & """", details)
        Dim format As String = Nothing
        ' Download fills format from the response after the call. StartsWith is used because the
        ' type may carry a charset suffix.
        Assert.Equal("news notes " & d.Tag, Encoding.UTF8.GetString(b.Download(link, format)))
        Assert.StartsWith("text/plain", format)
    End Sub

    <Fact>
    Public Sub SingleImageShowsTheItemsPictureWithItsTitleAtTheBottom()
        Dim b As New Browser
        ' pos=Bottom must render the title in the bottom label and leave the top label out of the
        ' HTML entirely.
        b.Open(d.Show("item=" & d.News(0) & "&pos=Bottom"))
        Dim image = Part(b, "SingleImage1")
        Assert.Contains("<span id=""SingleImage1_LabelBottomTitle"">news 1 " & d.Tag & "</span>", image)
        Assert.DoesNotContain("SingleImage1_LabelTopTitle", image)
        Assert.Contains("src=""../LoadBinary.aspx?thumb=" & d.PhotoID & "&amp;width=100""", image)
    End Sub

    <Fact>
    Public Sub GalleryRowStyleShowsTheItemsPhotos()
        Dim b As New Browser
        b.Open(d.Show("item=" & d.News(0)))
        Dim gallery = Part(b, "GalleryRowStyle1")
        ' The gallery links to the full file and shows its thumbnail.
        Assert.Contains("href=""../LoadBinary.aspx?fileid=" & d.PhotoID & """", gallery)
        Assert.Contains("src=""../LoadBinary.aspx?thumb=" & d.PhotoID & "&amp;width=100""", gallery)
    End Sub

    <Fact>
    Public Sub ArticalsByCategoryIDMoreLinkOpensTheArtical()
        Dim b As New Browser
        b.Open(d.Show("articalsid=" & d.ArticalGroup))
        Assert.Contains("artical " & d.Tag, Part(b, "ArticalsByCategoryID1"))
        MoreOpens(b, "ArticalsByCategoryID1", "artical=" & d.Artical, "ArticalDetails1", "<p>artical body</p>")
    End Sub

    <Fact>
    Public Sub CompleteArticalsListsTheServicesArticals()
        Dim b As New Browser
        ' No articals group is named here, so the list comes from the service that Show passes in
        ' its articals parameter.
        b.Open(d.Show("lang=fa"))
        Dim list = Part(b, "CompleteArticals1")
        Assert.Contains("artical " & d.Tag, list)
        Assert.Contains("lead", list)
    End Sub

    <Fact>
    Public Sub ArticalDetailsDownloadsAnAttachmentThroughLoadBinary()
        Dim b As New Browser
        b.Open(d.Show("artical=" & d.Artical))
        ' Whitespace is stripped because the link text may be split over lines in the markup.
        Assert.Contains("paper</a>", Regex.Replace(Part(b, "ArticalDetails1"), "\s+", ""))
        ' This postback moves the browser to LoadBinary.aspx, so b.Html then holds the raw text of
        ' the file.
        Click(b, "ArticalDetails1$ListView1$ctl01$LinkButtonAttachment")
        Assert.EndsWith("LoadBinary.aspx?fileid=" & d.ArticalNotesID, b.Url)
        Assert.Equal("artical paper " & d.Tag, b.Html)
    End Sub

    <Fact>
    Public Sub LoadBinarySendsTheFileAndAThumbnailOfItsPicture()
        Dim b As New Browser
        ' Opening a CPanel page first makes "../LoadBinary.aspx" resolve to the site root, as it
        ' does from Show.aspx.
        b.Open("CPanel/Default.aspx")
        Dim format As String = Nothing
        Assert.Equal(d.Photo, b.Download("../LoadBinary.aspx?fileid=" & d.PhotoID, format))
        Assert.Equal("image/png", format)
        Dim thumb = b.Download("../LoadBinary.aspx?thumb=" & d.PhotoID & "&width=10", format)
        Assert.Equal("image/png", format)
        ' The PNG header's width and height (big-endian at bytes 16 and 20): 40x20 scaled to width 10.
        Assert.Equal({0, 0, 0, 10, 0, 0, 0, 5}, thumb.Skip(16).Take(8).Select(Function(x) CInt(x)).ToArray())
    End Sub
End Class
