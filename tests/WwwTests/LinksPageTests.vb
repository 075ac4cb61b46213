Imports System.Net
Imports System.Text.RegularExpressions
Imports www

''' <summary>
''' CPanel/Links.aspx, Picture.aspx and the pages that host the link user controls, used from the start
''' page over HTTP. No page adds link services, so each test registers its own through the adapter.
''' </summary>
<Collection("site")>
Public Class LinksPageTests
    ''' <summary>
    ''' The text that the pages show after an operation succeeds. The tests check for it after each
    ''' change that is made through the page.
    ''' </summary>
    Private Const Done As String = "عملیات با موفقیت انجام شد"
    ''' <summary>
    ''' Each test gets its own instance under xunit, so every test has its own 12 hex characters for
    ''' service, group and link titles.
    ''' </summary>
    Private ReadOnly Unique As String = Guid.NewGuid.ToString("N").Substring(0, 12)
    Private ReadOnly Bll As New LinksBLL
    ''' <summary>
    ''' Arbitrary thumbnail bytes, checked byte for byte when the picture page returns them.
    ''' </summary>
    Private ReadOnly Thumb As Byte() = {137, 80, 78, 71, 13, 10, 26, 10, 7}
    ''' <summary>
    ''' Posts the upload field with an empty file name and no bytes, the same as a browser with no
    ''' file chosen.
    ''' </summary>
    Private ReadOnly NoFile As New Dictionary(Of String, Tuple(Of String, Byte())) From {{"FileUploadurlThumImage", Tuple.Create("", New Byte() {})}}

    Private Function NewService(Optional ByVal Name As String = Nothing) As Long
        ' The service is named "s" plus Unique unless a name is given. The result of the
        ' registration is taken as the new service's id.
        Return CLng(New LinksDALTableAdapters.LinkServicesTableAdapter().RegisterNewLinkServices(If(Name, "s" & Unique), "links", Nothing, 0, True))
    End Function

    Private Function NewGroup(ByVal ServiceID As Long) As Long
        Bll.AddNewLinkCategory(Nothing, ServiceID, "g" & Unique, "", Nothing, 0, True)
        ' Single throws unless the service has exactly one group, so this helper only works on a
        ' service that has no groups yet.
        Return Bll.LinkCategoriesByServiceID(ServiceID).Single().LinkCategoryID
    End Function

    Private Function LinkIDs(ByVal GroupID As Long) As Long()
        ' The link ids of a group, read through the business layer so the test can check what the
        ' page stored.
        Return Bll.LinksByLinkCategoryID(GroupID).Select(Function(r) CLng(r("LinkID"))).ToArray
    End Function

    ''' <summary>Removes a service with its groups, whose links go with them.</summary>
    Private Sub Remove(ByVal ServiceID As Long)
        ' Groups are deleted before the service, and a group's links and children go with it.
        For Each Group In Bll.LinkCategoriesByServiceID(ServiceID)
            Bll.DeletelinkCategoryByLinkCategoryID(Group.LinkCategoryID)
        Next
        Call New LinksDALTableAdapters.LinkServicesTableAdapter().RemoveLinkServiceByLinkServiceID(ServiceID)
    End Sub

    ''' <summary>The start page, then Links.aspx with the query that the tree's nodes give.</summary>
    Private Shared Function LinksPage(ByVal Query As String) As Browser
        Dim b As New Browser
        ' Any cookies that the start page sets are kept in the session and sent with the next
        ' request.
        b.Open("")
        b.Open("CPanel/Links.aspx" & Query)
        Return b
    End Function

    ''' <summary>Clicks the link button whose id ends with Button in the (innermost) row that shows Text.</summary>
    Private Shared Sub Click(ByVal b As Browser, ByVal Text As String, ByVal Button As String)
        ' LastIndexOf finds the last ">Text<". The "<tr" before it is the innermost row around
        ' that text. The closing "<" means that Title does not match a cell holding Title & "e".
        Dim Row = b.Html.LastIndexOf("<tr", b.Html.LastIndexOf(">" & Text & "<"))
        ' The first __doPostBack target after the row's start whose name ends in "$" plus Button
        ' is posted as __EVENTTARGET. Its quotes are HTML-encoded as &#39;.
        b.PostBack(Regex.Match(b.Html.Substring(Row), "__doPostBack\(&#39;([^&]*\$" & Button & ")&#39;").Groups(1).Value)
    End Sub

    ''' <summary>Selects a grid's two rows, then none, then both again, and deletes the selected ones.</summary>
    Private Shared Sub SelectAndDelete(ByVal b As Browser, ByVal Box As String, ByVal All As String, ByVal None As String, ByVal Delete As String)
        ' Counts the checkboxes whose posted name ends in "$" plus Box and that render as checked.
        ' The grid must hold exactly two rows for the checks below.
        Dim Checked = Function() Regex.Matches(b.Html, "name=""[^""]*\$" & Box & """ checked").Count
        b.PostBack(All)
        Assert.Equal(2, Checked())
        b.PostBack(None)
        Assert.Equal(0, Checked())
        ' Both rows are selected again, so the delete must remove both of them.
        b.PostBack(All)
        b.PostBack(Delete)
        Assert.Contains(Done, b.Html)
    End Sub

    <Fact>
    Public Sub TreeBrowsesServicesAndTheirGroups()
        Dim ServiceID = NewService(), GroupID = NewGroup(ServiceID)
        Dim b = LinksPage("")
        ' A service node carries id=0, and a group node carries Id=1 with CategoryId. These are
        ' the same two queries that LinksPage is given elsewhere.
        Dim ServiceNode = "Links.aspx?id=0&Serviceid=" & ServiceID, GroupNode = "Links.aspx?Id=1&Serviceid=" & ServiceID & "&CategoryId=" & GroupID
        ' The href is HTML-encoded in the page, so "&" appears as "&amp;".
        Assert.Contains("href=""" & WebUtility.HtmlEncode(ServiceNode) & """", b.Html)
        b.Open("CPanel/" & ServiceNode)
        ' Fields reports the selected option, so the service's list must have that service chosen.
        Assert.Equal(ServiceID.ToString, b.Fields()("ListServiceName"))
        Assert.Contains("<td>g" & Unique & "</td>", b.Html)
        Assert.Contains("href=""" & WebUtility.HtmlEncode(GroupNode) & """", b.Html)
        b.Open("CPanel/" & GroupNode)
        Assert.Equal(GroupID.ToString, b.Fields()("DropDownListUrlGroup"))
        Remove(ServiceID)
    End Sub

    <Fact>
    Public Sub GroupIsAddedRefusedAsDuplicateEditedSwitchedAndDeleted()
        Dim ServiceID = NewService(), Title = "g" & Unique
        Dim b = LinksPage("?id=0&Serviceid=" & ServiceID)
        ' A button's name with its value in the post tells the page which button was clicked.
        b.Post(New Dictionary(Of String, String) From {{"TxtGroupName", Title}, {"TxtCategoryCustomOrder", "3"}, {"BtnAction", "ثبت"}})
        Assert.Contains(Done, b.Html)
        Dim Group = Bll.LinkCategoriesByServiceID(ServiceID).Single()
        Assert.Equal(Title, Group.Title)
        ' The same title again, without an order, must show the duplicate message and leave one
        ' group.
        b.Post(New Dictionary(Of String, String) From {{"TxtGroupName", Title}, {"BtnAction", "ثبت"}})
        Assert.Contains("این نام گروه تکراری است", b.Html)
        Assert.Equal(1, Bll.LinkCategoriesByServiceID(ServiceID).Count)

        Bll.AddNewLinkCategory(Group.LinkCategoryID, ServiceID, "c" & Unique, "", Nothing, 0, True)
        ' Adds a grandchild "d" under the child "c" of the group about to be edited.
        Bll.AddNewLinkCategory(Bll.LinkCategoriesByServiceID(ServiceID).Single(Function(c) c.Title = "c" & Unique).LinkCategoryID, ServiceID, "d" & Unique, "", Nothing, 0, True)
        Click(b, Title, "LinkButtonEdit")
        Assert.Equal(Title, b.Fields()("TxtGroupName"))
        ' While the group is being edited, the parent list must not offer its grandchild.
        Assert.DoesNotContain(">d" & Unique & "<", Regex.Match(b.Html, "<select name=""ListCatagoryName"".*?</select>", RegexOptions.Singleline).Value)
        Assert.Equal("3", b.Fields()("TxtCategoryCustomOrder"))
        ' The same button name is posted with the value it carries in edit mode, which makes the
        ' page update the group.
        b.Post(New Dictionary(Of String, String) From {{"TxtGroupName", Title & "e"}, {"BtnAction", "به روز رسانی"}})
        Assert.Equal(Title & "e", Bll.LinkCategoryByLinkCategoryID(Group.LinkCategoryID).Single().Title)

        ' The title is now Title & "e", so the row is found by that text.
        Click(b, Title & "e", "LinkButtonStatus")
        Assert.False(Bll.LinkCategoryByLinkCategoryID(Group.LinkCategoryID).Single().Status)
        ' The row's status image changes after the switch.
        Assert.Contains("alt='غیرفعال'", b.Html)
        Click(b, Title & "e", "LinkButtonDeleteRow")
        Assert.Equal(0, Bll.LinkCategoriesByServiceID(ServiceID).Count)
        Remove(ServiceID)
    End Sub

    <Fact>
    Public Sub LinkIsAddedWithItsThumbnailRefusedAsDuplicateEditedSwitchedAndDeleted()
        Dim ServiceID = NewService(), GroupID = NewGroup(ServiceID), Title = "l" & Unique, Type As String = Nothing
        Dim b = LinksPage("?Id=1&Serviceid=" & ServiceID & "&CategoryId=" & GroupID)
        ' The link form is posted with a thumbnail in the upload field.
        b.Post(New Dictionary(Of String, String) From {{"TextBoxLinkTitle", Title}, {"TextBoxURL", "a.example/" & Unique}, {"BtnOperation", "ثبت"}},
               New Dictionary(Of String, Tuple(Of String, Byte())) From {{"FileUploadurlThumImage", Tuple.Create("t.png", Thumb)}})
        Assert.Contains(Done, b.Html)
        Dim LinkID = LinkIDs(GroupID).Single()
        ' The picture URL is relative to the CPanel page, so it starts with "../".
        Dim Picture = "../Picture.aspx?linkid=" & LinkID
        Assert.Contains("src=""" & Picture & """", b.Html)
        Assert.Equal(Thumb, b.Download(Picture, Type))
        ' NoFile keeps the upload field empty while the duplicate title is posted.
        b.Post(New Dictionary(Of String, String) From {{"TextBoxLinkTitle", Title}, {"TextBoxURL", "b.example"}, {"BtnOperation", "ثبت"}}, NoFile)
        Assert.Contains("این عنوان تکراری است", b.Html)
        Assert.Single(LinkIDs(GroupID))

        Click(b, Title, "LinkButtonEdit")
        Assert.Equal("a.example/" & Unique, b.Fields()("TextBoxURL"))
        ' Only the title and the thumbnail change; the URL field keeps the value that the edit put
        ' into the form.
        b.Post(New Dictionary(Of String, String) From {{"TextBoxLinkTitle", Title & "e"}, {"BtnOperation", "به روز رسانی"}},
               New Dictionary(Of String, Tuple(Of String, Byte())) From {{"FileUploadurlThumImage", Tuple.Create("u.png", {Thumb(0), CByte(1)})}})
        Dim Link = Bll.LinksByLinkID(LinkID).Single()
        Assert.Equal(Title & "e", Link.Title)
        Assert.Equal("http://a.example/" & Unique, Link.URL)
        Assert.Equal({Thumb(0), CByte(1)}, b.Download(Picture, Type))

        Click(b, Title & "e", "LinkButtonStatus")
        Assert.False(Bll.LinksByLinkID(LinkID).Single().Status)
        Click(b, Title & "e", "LinkButtonDeleteRow")
        Assert.Empty(LinkIDs(GroupID))
        Remove(ServiceID)
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreFlaggedByTheirValidators()
        Dim ServiceID = NewService(), GroupID = NewGroup(ServiceID)
        Dim b = LinksPage("?id=0&Serviceid=" & ServiceID)
        b.Post(New Dictionary(Of String, String) From {{"TxtGroupName", ""}, {"BtnAction", "ثبت"}})
        ' Each validator is rendered as a red span once an empty post fails it.
        Assert.Contains("<span id=""RequiredFieldValidator1"" style=""color:Red;"">", b.Html)
        b = LinksPage("?Id=1&Serviceid=" & ServiceID & "&CategoryId=" & GroupID)
        b.Post(New Dictionary(Of String, String) From {{"TextBoxLinkTitle", ""}, {"TextBoxURL", ""}, {"BtnOperation", "ثبت"}}, NoFile)
        Assert.Contains("<span id=""RequiredFieldValidator5"" style=""color:Red;"">", b.Html)
        Assert.Contains("<span id=""RequiredFieldValidator7"" style=""color:Red;"">", b.Html)
        Remove(ServiceID)
    End Sub

    <Fact>
    Public Sub SelectAllNoneAndDeleteTheSelectedLinksAndGroups()
        Dim ServiceID = NewService(), GroupID = NewGroup(ServiceID)
        ' Two links, so that SelectAndDelete finds exactly two rows in the link grid.
        For Each Title In {"a" & Unique, "b" & Unique}
            Bll.AddNewLink(GroupID, Title, "", "http://c.example/", Nothing, 0, True, Nothing, "")
        Next
        SelectAndDelete(LinksPage("?Id=1&Serviceid=" & ServiceID & "&CategoryId=" & GroupID), "ChLinkSelected", "LinkButtonSelectAll", "LinkButtonDeselectAll", "LinkButtonDeleteSelected")
        Assert.Empty(LinkIDs(GroupID))
        ' Together with NewGroup's group, this gives the group grid its two rows.
        Bll.AddNewLinkCategory(Nothing, ServiceID, "h" & Unique, "", Nothing, 0, True)
        SelectAndDelete(LinksPage("?id=0&Serviceid=" & ServiceID), "ChCategorySelected", "LinkButtonAllSelected", "LinkButtonNoneSelected", "LinkButtonDelete")
        Assert.Equal(0, Bll.LinkCategoriesByServiceID(ServiceID).Count)
        Remove(ServiceID)
    End Sub

    <Fact>
    Public Sub TestUCTestListsTheServicesLinksAndHandsTheClickedOneToThePage()
        ' The page's control lists the links of the services named پیوندها.
        Dim ServiceID = NewService("پیوندها"), GroupID = NewGroup(ServiceID), Title = "l" & Unique
        ' A link with a thumbnail, in the only group of the new service.
        Bll.AddNewLink(GroupID, Title, "", "http://u.example/" & Unique, Nothing, 0, True, Thumb, "image/png")
        Dim b As New Browser
        b.Open("")
        b.Open("TestUCTest.aspx")
        Assert.Contains(">" & Title & "<", b.Html)
        ' The regex needs a target that ends in "$LinkButton", which picks the row's link button.
        Click(b, Title, "LinkButton")
        ' The clicked link's id and URL come back in hidden fields whose names carry the control's
        ' id as a prefix.
        Assert.Equal(LinkIDs(GroupID).Single().ToString, b.Fields()("LinksWebUserControl1$LinkIDHiddenField"))
        Assert.Equal("http://u.example/" & Unique, b.Fields()("LinksWebUserControl1$URLHiddenField"))
        Remove(ServiceID)
    End Sub

    <Fact>
    Public Sub TestUCLinksByLinkCategoryIDListsItsGroupsLinksWithTheirThumbnails()
        ' The page's control shows group 1000 (the first group of a new database); links need no group row.
        Dim Title = "l" & Unique, Type As String = Nothing
        ' Group 1000 needs no row of its own, because links can be added without their group row.
        Bll.AddNewLink(1000, Title, "", "http://v.example/", Nothing, 0, True, Thumb, "image/png")
        ' Group 1000 may already hold links from other tests, so the new link is found by its
        ' title.
        Dim LinkID = Bll.LinksByLinkCategoryID(1000).Where(Function(r) r.Title = Title).Select(Function(r) CLng(r("LinkID"))).Single()
        Dim b As New Browser
        b.Open("")
        b.Open("TestUCLinksByLinkCategoryID.aspx")
        Assert.Contains(">" & Title & "</a>", b.Html)
        ' This page sits at the site root, so the picture URL has no "../" and writes LinkID in
        ' that casing.
        Assert.Contains("src=""Picture.aspx?LinkID=" & LinkID & """", b.Html)
        Assert.Equal(Thumb, b.Download("Picture.aspx?LinkID=" & LinkID, Type))
        Assert.Equal("image/png", Type)
        ' Removes the link, because no Remove call covers group 1000.
        Bll.DeleteLinkByLinkID(LinkID)
    End Sub

    <Fact>
    Public Sub CancelReturnsToTheStartPage()
        Dim ServiceID = NewService()
        For Each Query In {"?id=0&Serviceid=" & ServiceID, "?Id=1&Serviceid=" & ServiceID}
            Dim b = LinksPage(Query)
            ' Each view has its own cancel button, chosen by which query the page was opened with.
            b.Post(New Dictionary(Of String, String) From {{If(Query.StartsWith("?id=0"), "BtnCancelCategory", "BtnCancelLink"), "انصراف"}})
            ' Send follows redirects, so Url ends at the page the cancel leads to.
            Assert.EndsWith("/CPanel/Default.aspx", b.Url)
        Next
        Remove(ServiceID)
    End Sub
End Class
