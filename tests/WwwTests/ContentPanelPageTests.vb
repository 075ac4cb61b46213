Imports System.Globalization
Imports System.Text.RegularExpressions
Imports www

''' <summary>
''' A control-panel content page of CPanel/ (News, Articals, Projects and outcry share their views
''' and jobs), used from the start page over HTTP: its groups, items, attachments, an item's details,
''' archived items, search and tree. A page's test class inherits these tests, naming its page file,
''' its owner signature and the form fields of its item text and attachment description (its
''' editors). Each test makes its own groups and items.
''' </summary>
Public MustInherit Class ContentPanelPageTests
    Private ReadOnly PageFile, OwnerSignature, TextField, AttachmentTextField As String
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own suffix for its groups
    ''' and items.
    ''' </summary>
    Private ReadOnly Unique As String = Guid.NewGuid.ToString("N").Substring(0, 12)
    ''' <summary>
    ''' Used to check what the pages stored in the database, independently of what the pages render.
    ''' </summary>
    Private ReadOnly Bll As New ContentBLL
    ''' <summary>
    ''' The same bytes are sent as a picture under a .png name and refused under a .txt name, so the
    ''' refusal tests differ from the accepted ones only by the file name.
    ''' </summary>
    Private ReadOnly Png As Byte() = {137, 80, 78, 71, 13, 10, 26, 10, 7}

    Protected Sub New(ByVal PageFile As String, ByVal OwnerSignature As String, ByVal TextField As String, ByVal AttachmentTextField As String)
        Me.PageFile = PageFile
        Me.OwnerSignature = OwnerSignature
        Me.TextField = TextField
        Me.AttachmentTextField = AttachmentTextField
    End Sub

    ''' <summary>The start page, then the content page's view.</summary>
    Private Function Page(ByVal Query As String) As Browser
        ' Each call starts a new Browser, so no form state from an earlier view carries over.
        Dim b As New Browser
        b.Open("")
        b.Open("CPanel/" & PageFile & "?" & Query)
        Return b
    End Function

    Private Shared Function Shown(ByVal b As Browser, ByVal Label As String) As Boolean
        ' WebForms does not render a label whose Visible is False, so the presence of its id
        ' attribute tells whether the page showed it.
        Return b.Html.Contains("id=""" & Label & """")
    End Function

    ''' <summary>The form's changes for Button pressed and Fields (name, value, name, value, ...) set.</summary>
    Private Shared Function Changes(ByVal Button As String, ByVal Fields() As String) As Dictionary(Of String, String)
        ' The button name tells WebForms which button was pressed; its value does not matter.
        ' Fields must come in name/value pairs: an odd count makes Fields(i + 1) throw. A name
        ' given twice keeps its later value.
        Dim c As New Dictionary(Of String, String) From {{Button, "x"}}
        For i = 0 To Fields.Length - 1 Step 2
            c(Fields(i)) = Fields(i + 1)
        Next
        Return c
    End Function

    Private Shared Sub Press(ByVal b As Browser, ByVal Button As String, ByVal ParamArray Fields() As String)
        b.Post(Changes(Button, Fields))
    End Sub

    Private Shared Sub Upload(ByVal b As Browser, ByVal Button As String, ByVal FileField As String, ByVal FileName As String, ByVal File As Byte(), ByVal ParamArray Fields() As String)
        b.Post(Changes(Button, Fields), New Dictionary(Of String, Tuple(Of String, Byte())) From {{FileField, Tuple.Create(FileName, File)}})
    End Sub

    ''' <summary>The name of the control whose id ends with Control in the (innermost) grid row that shows Text.</summary>
    Private Shared Function InRow(ByVal b As Browser, ByVal Text As String, ByVal Control As String) As String
        ' Finds the last occurrence of Text, then the last "<tr" before it. That is the innermost
        ' row holding the text, which matters when grids are nested.
        Dim Row = b.Html.LastIndexOf("<tr", b.Html.LastIndexOf(Text))
        ' Takes the first control name after the row's start that ends in "$" plus Control. It
        ' matches either a postback target (after &#39;) or a form field (name="), so link buttons
        ' and check boxes are both found.
        Return Regex.Match(b.Html.Substring(Row), "(?:&#39;|name="")([^&""]*\$" & Control & ")[&""]").Groups(1).Value
    End Function

    Private Shared Sub Click(ByVal b As Browser, ByVal Text As String, ByVal Button As String)
        b.PostBack(InRow(b, Text, Button))
    End Sub

    ''' <summary>Posts a link button with the CheckBoxSelect boxes of the rows that show Texts checked.</summary>
    Private Shared Sub DeleteRows(ByVal b As Browser, ByVal Button As String, ByVal ParamArray Texts() As String)
        ' Maps each row's CheckBoxSelect name to "on", the value a browser posts for a checked
        ' box, and posts the link with an empty argument. Two texts in the same row would make
        ' ToDictionary throw on the duplicate key.
        b.PostBack(Button, "", Texts.ToDictionary(Function(t) InRow(b, t, "CheckBoxSelect"), Function(t) "on"))
    End Sub

    Private Function AddGroup(ByVal b As Browser, ByVal Name As String) As Content.ContentCategoriesRow
        Press(b, "ButtonRegister", "TextBoxGroupName", Name)
        ' Group titles carry Unique, so the lookup by title finds the group just added.
        Return Bll.ContentCategoryByContentCategoryTitle(Name).Rows(0)
    End Function

    ''' <summary>A new group, and the items view on it as its tree node opens it.</summary>
    Private Function ItemsPage(ByRef Group As Content.ContentCategoriesRow) As Browser
        ' The group is made on the groups view (id=0). The returned browser opens the items view
        ' (id=1) with the same query that a group's tree node links to (see
        ' TreeLeadsToTheServiceGroupsAndToAGroupsItems). Group is returned through ByRef.
        Group = AddGroup(Page("id=0"), "g " & Unique)
        Return Page("id=1&groupid=" & Group.ContentCategoryID & "&serviceid=" & Group.ContentServiceID & "&ownersignature=" & OwnerSignature)
    End Function

    Private Function AddItem(ByVal b As Browser, ByVal Title As String, ByVal ParamArray Fields() As String) As Content.ContentsRow
        ' The title goes first, so a TextBoxNewsTitr in Fields would overwrite it.
        Press(b, "ButtonRegistenNews", {"TextBoxNewsTitr", Title}.Concat(Fields).ToArray)
        Assert.True(Shown(b, "LabelSuccessNews"), Title)
        Return Bll.ContentsByContentTitle(Title).Rows(0)
    End Function

    ''' <summary>For the pages whose Editor1 takes a picture (ButtonImgforEditor) into its text.</summary>
    Protected Sub PictureIsAddedToEditor1AndAnotherFileRefused()
        Dim Group As Content.ContentCategoriesRow = Nothing
        Dim b = ItemsPage(Group)
        ' The first upload also sets Editor1 to "text". The refusal is expected from the .txt name
        ' alone.
        Upload(b, "ButtonImgforEditor", "FileUpload1", "p.txt", Png, "Editor1", "text")
        Assert.True(Shown(b, "LabelWrongImage1"))
        ' Editor1 is not posted here, yet the expected text still starts with "text", so the test
        ' expects the page to keep the editor's value across the refused post.
        Upload(b, "ButtonImgforEditor", "FileUpload1", "p.png", Png)
        Assert.Equal("text<img src=""data:image/png;base64," & Convert.ToBase64String(Png) & """ />", b.Fields()("Editor1"))
    End Sub

    <Fact>
    Public Sub FirstVisitWithoutTheServiceListsItAndRegistersAGroup()
        ' Categories are deleted before their service. Once every service with this owner
        ' signature is gone, the first visit to id=0 has to make one.
        For Each Service As Content.ContentServicesRow In Bll.ContentServicesByServiceOwnerSignature(OwnerSignature).Rows
            Bll.DeleteContentCategoryByContentServiceID(Service.ContentServiceID)
            Bll.DeleteContentServiceByContentServiceID(Service.ContentServiceID)
        Next
        Dim b = Page("id=0")
        Dim Made As Content.ContentServicesRow = Bll.ContentServicesByServiceOwnerSignature(OwnerSignature).Rows(0)
        ' The service made by that visit must be the one selected in the services list.
        Assert.Equal(Made.ContentServiceID.ToString, b.Fields()("DropDownListServices"))
        Assert.Equal(200, Page("id=1").Status)
        Assert.Equal(Made.ContentServiceID, AddGroup(b, "g " & Unique).ContentServiceID)
        Assert.True(Shown(b, "LabelSuccessGroup"))
    End Sub

    <Fact>
    Public Sub GroupIsAddedEditedAndDeletedAndADuplicateNameRefused()
        Dim b = Page("id=0"), Name = "g " & Unique
        Dim Group = AddGroup(b, Name)
        Assert.True(Shown(b, "LabelSuccessGroup"))
        Assert.Equal(OwnerSignature, Bll.ContentServiceByContentServiceID(Group.ContentServiceID).Rows(0)("OwnerSignature"))
        Assert.Contains(">" & Name & "<", b.Html)
        Press(b, "ButtonRegister", "TextBoxGroupName", Name)
        Assert.True(Shown(b, "LabelGroupNameDublicate"))
        ' Edit loads the group's name back into TextBoxGroupName. The next ButtonRegister press
        ' then saves over that same group.
        Click(b, ">" & Name & "<", "LinkButtonEdit")
        Assert.Equal(Name, b.Fields()("TextBoxGroupName"))
        Press(b, "ButtonRegister", "TextBoxGroupName", Name & " 2", "TextBoxUrl", "example.org")
        Dim Edited As Content.ContentCategoriesRow = Bll.ContentCategoryByContentCategoryID(Group.ContentCategoryID).Rows(0)
        Assert.Equal({Name & " 2", "http://example.org"}, {Edited.Title, Edited.URL})
        ' After the edited group is saved, ButtonRegister adds a new group again, with a different
        ' ID.
        Assert.NotEqual(Group.ContentCategoryID, AddGroup(b, Name & " 3").ContentCategoryID)
        Click(b, ">" & Name & " 2<", "LinkButtonDelete")
        Assert.True(Shown(b, "LabelSuccessGroup"))
        Assert.Equal(0, Bll.ContentCategoryByContentCategoryID(Group.ContentCategoryID).Rows.Count)
    End Sub

    <Fact>
    Public Sub GroupsAreSelectedAllNoneAndTheSelectedDeleted()
        Dim b = Page("id=0")
        AddGroup(b, "a " & Unique)
        Dim Two = AddGroup(b, "b " & Unique)
        b.PostBack("LinkButtonSelectAll")
        ' After Select All, every CheckBoxSelect on the page must be rendered checked.
        Assert.Equal(Regex.Matches(b.Html, "\$CheckBoxSelect""").Count, Regex.Matches(b.Html, "\$CheckBoxSelect"" checked").Count)
        b.PostBack("LinkButtonSelectnone")
        Assert.DoesNotContain("$CheckBoxSelect"" checked", b.Html)
        DeleteRows(b, "LinkButtonSelectedDelete", ">a " & Unique & "<", ">b " & Unique & "<")
        Assert.True(Shown(b, "LabelSuccessGroup"))
        Assert.DoesNotContain(Unique, b.Html)
        Assert.Equal(0, Bll.ContentCategoryByContentCategoryID(Two.ContentCategoryID).Rows.Count)
    End Sub

    <Fact>
    Public Sub ItemIsAddedWithDatesAndPictureEditedSwitchedArchivedAndDeleted()
        Dim Group As Content.ContentCategoriesRow = Nothing
        Dim b = ItemsPage(Group), Title = "t " & Unique
        Assert.Contains(">" & Bll.ContentServiceByContentServiceID(Group.ContentServiceID).Rows(0)("Title") & "<", b.Html)
        ' The dates are entered in the Persian calendar: 1/1/1403 is March 20, 2024 and 29/12/1403
        ' is March 19, 2025, as asserted next.
        Upload(b, "ButtonRegistenNews", "FileUploadNewsmainpicture", "main.png", Png, "TextBoxNewsTitr", Title, "EditorNewsBrif", "brief", TextField, "text",
               "TextBoxPublishDay", "1", "DropDownListPublishMonth", "1", "TextBoxPublishYear", "1403", "TextBoxArchiveDay", "29", "DropDownListArchiveMonthMonth", "12", "TextBoxArchiveYear", "1403")
        Assert.True(Shown(b, "LabelSuccessNews"))
        Dim Item As Content.ContentsRow = Bll.ContentsByContentTitle(Title).Rows(0)
        Assert.Equal({Group.ContentCategoryID, New Date(2024, 3, 20).Ticks, New Date(2025, 3, 19).Ticks}, {Item.ContentCategoryID, Item.PublishDate.Ticks, Item.ArchiveDate.Ticks})
        ' The item's Detail is stored as four '#'-joined parts: the brief, two empty parts, then
        ' the text, giving "brief###text".
        Assert.Equal("brief###text", Item.Detail)
        Dim Picture As Content.ContentAttachmentsRow = Bll.ContentAttachmentsByContentIDAndIsDefaultTrue(Item.ContentID).Rows(0)
        ' The default attachment's ContentAttachmentID is the key looked up in the files table.
        Assert.Equal(Png, CType(Bll.FilesByFileID(Picture.ContentAttachmentID).Rows(0)("FileContent"), Byte()))

        Click(b, ">" & Title & "<", "LinkButtonEdit")
        Dim Form = b.Fields()
        ' Edit must reload the stored title, brief, text and archive date, still written in the
        ' Persian calendar.
        Assert.Equal({Title, "brief", "text", "29", "12", "1403"}, {"TextBoxNewsTitr", "EditorNewsBrif", TextField, "TextBoxArchiveDay", "DropDownListArchiveMonthMonth", "TextBoxArchiveYear"}.Select(Function(f) Form(f)))
        ' Clearing the archive day on save must clear the archive date, while the status stays
        ' True.
        Press(b, "ButtonRegistenNews", "TextBoxNewsTitr", Title & " 2", "TextBoxArchiveDay", "")
        Item = Bll.ContentsByContentID(Item.ContentID).Rows(0)
        Assert.Equal({Title & " 2", "True", "True"}, {Item.Title, Item.IsArchiveDateNull.ToString, Item.Status.ToString})
        ' Each link acts on the row that shows the renamed title: Status turns it off and Archive
        ' archives it.
        Click(b, ">" & Title & " 2<", "LinkButtonStatus")
        Click(b, ">" & Title & " 2<", "LinkButtonArchive")
        Item = Bll.ContentsByContentID(Item.ContentID).Rows(0)
        Assert.Equal({False, True}, {Item.Status, Item.Archived})
        Click(b, ">" & Title & " 2<", "LinkButtonDelete")
        Assert.True(Shown(b, "LabelSuccessNews"))
        Assert.Equal(0, Bll.ContentsByContentID(Item.ContentID).Rows.Count)
        ' Deleting an item also removes its attachments.
        Assert.Equal(0, Bll.ContentAttachmentsByContentID(Item.ContentID).Rows.Count)
    End Sub

    <Fact>
    Public Sub ItemWithAWrongDateOrNoPictureIsNotSaved()
        Dim Group As Content.ContentCategoriesRow = Nothing
        Dim b = ItemsPage(Group)
        ' 31/12/1402 is refused because the twelfth Persian month never has 31 days.
        Press(b, "ButtonRegistenNews", "TextBoxNewsTitr", "t " & Unique, "TextBoxPublishDay", "31", "DropDownListPublishMonth", "12", "TextBoxPublishYear", "1402")
        Assert.True(Shown(b, "LabelWrongPublishDate"))
        ' The second post clears the day set by the first and sends a picture under a .txt name.
        ' Neither post may store the item.
        Upload(b, "ButtonRegistenNews", "FileUploadNewsmainpicture", "main.txt", Png, "TextBoxNewsTitr", "t " & Unique, "TextBoxPublishDay", "")
        Assert.True(Shown(b, "LabelWrongImage"))
        Assert.Equal(0, Bll.ContentsByContentTitle("t " & Unique).Rows.Count)
    End Sub

    <Fact>
    Public Sub ItemsAreSelectedAllNoneAndTheSelectedDeleted()
        Dim Group As Content.ContentCategoriesRow = Nothing
        Dim b = ItemsPage(Group)
        AddItem(b, "a " & Unique)
        AddItem(b, "b " & Unique)
        b.PostBack("LinkButtonSellectAl")
        ' The items view lists only this new group's items, so exactly two boxes are checked.
        Assert.Equal(2, Regex.Matches(b.Html, "\$CheckBoxSelect"" checked").Count)
        b.PostBack("LinkButtonSelectNo")
        Assert.DoesNotContain("$CheckBoxSelect"" checked", b.Html)
        DeleteRows(b, "LinkButtonDelAll", ">a " & Unique & "<", ">b " & Unique & "<")
        Assert.True(Shown(b, "LabelSuccessNews"))
        Assert.Equal(0, Bll.ContentsByContentCategoryID(Group.ContentCategoryID).Rows.Count)
    End Sub

    <Fact>
    Public Sub AttachmentIsAddedEditedMadeDefaultAndDeletedAndShownInTheDetails()
        Dim Group As Content.ContentCategoriesRow = Nothing
        Dim Item = AddItem(ItemsPage(Group), "t " & Unique, TextField, "detail " & Unique)
        ' The attachments view (id=2) for the item. The 500-character description checks that a
        ' long description is stored and loaded back in full.
        Dim b = Page("id=2&attachtoid=" & Item.ContentID), Text = " text " & New String("x"c, 500)
        Assert.Contains(">t " & Unique & "<", b.Html)
        Press(b, "ButtonRegisterAttach", "TextBoxAttachmentTitle", "one")
        ' A title without a file is refused with LabelReqFile.
        Assert.True(Shown(b, "LabelReqFile"))
        For Each Title In {"one", "two"}
            Upload(b, "ButtonRegisterAttach", "FileUploadNewsAttachment", Title & ".png", Png, "TextBoxAttachmentTitle", Title, AttachmentTextField, Title & Text)
            Assert.True(Shown(b, "LabelSuccessAttach"))
        Next
        Click(b, ">one<", "LinkButtonEdit")
        Assert.Equal("one" & Text, b.Fields()(AttachmentTextField))
        ' Only the title is changed, so the saved description must stay as it was.
        Press(b, "ButtonRegisterAttach", "TextBoxAttachmentTitle", "one 2")
        Click(b, ">two<", "LinkButtonDefault")
        Click(b, ">one 2<", "LinkButtonDelete")
        ' After "two" is made default and "one 2" is deleted, exactly one attachment must remain,
        ' and it must be the default.
        Dim Left = Bll.ContentAttachmentsByContentID(Item.ContentID).Rows.Cast(Of Content.ContentAttachmentsRow).Single
        Assert.Equal({"two", "two" & Text, "True"}, {Left.Title, Left.Description, Left.IsDefault.ToString})

        ' The details view (id=3) shows the item's text and its attachments' descriptions, and can
        ' delete an attachment itself.
        b = Page("id=3&attachtoid=" & Item.ContentID)
        Assert.Contains("detail " & Unique, b.Html)
        Assert.Contains(">two" & Text & "<", b.Html)
        Click(b, ">two<", "LinkButtonDelete")
        Assert.True(Shown(b, "LabelSuccessNewsDetail"))
        Assert.Equal(0, Bll.ContentAttachmentsByContentID(Item.ContentID).Rows.Count)
    End Sub

    <Fact>
    Public Sub ArchivedItemsAreListedAndTheSelectedDeleted()
        Dim Group As Content.ContentCategoriesRow = Nothing
        Dim b = ItemsPage(Group)
        ' Setting RadioButtonListNewsArchive to "True" stores the item as archived. The archive
        ' view (id=4) must then list a and b but not c.
        AddItem(b, "a " & Unique, "RadioButtonListNewsArchive", "True")
        AddItem(b, "b " & Unique, "RadioButtonListNewsArchive", "True")
        AddItem(b, "c " & Unique)
        b = Page("id=4")
        Assert.Contains(">a " & Unique & "<", b.Html)
        Assert.DoesNotContain(">c " & Unique & "<", b.Html)
        DeleteRows(b, "LinkButtonSelectedDelete0", ">a " & Unique & "<", ">b " & Unique & "<")
        Assert.True(Shown(b, "LabelSuccessArchive"))
        Assert.Equal({"c " & Unique}, Bll.ContentsByContentCategoryID(Group.ContentCategoryID).Rows.Cast(Of Content.ContentsRow).Select(Function(r) r.Title))
    End Sub

    <Fact>
    Public Sub ItemsAreFoundByTitleKeywordAndEachDate()
        Dim Group As Content.ContentCategoriesRow = Nothing
        Dim Title = "t " & Unique
        AddItem(ItemsPage(Group), Title, TextField, "k" & Unique, "TextBoxPublishDay", "2", "DropDownListPublishMonth", "1", "TextBoxPublishYear", "1380",
                "TextBoxArchiveDay", "3", "DropDownListArchiveMonthMonth", "1", "TextBoxArchiveYear", "1380")
        ' The item is created today, so the creation-date search brackets today's Persian date.
        Dim Persian As New PersianCalendar, Today = Date.Now
        Dim Day = Persian.GetDayOfMonth(Today).ToString, Month = Persian.GetMonth(Today).ToString, Year = Persian.GetYear(Today).ToString
        Dim b = Page("id=5")
        ' Each entry gives a search style, a field that must appear once that style is chosen, and
        ' then the field name/value pairs to post. The ranges bracket the item's dates: publish
        ' 2/1/1380 to 2/1/1380, and archive 1/1/1380 to 3/1/1380 around its 3/1/1380.
        For Each Search In {({"0", "TextBoxNewsTitleSearch", Unique}), ({"1", "TextBoxNewsTitleSearch0", "k" & Unique}),
                            ({"2", "TextBoxCreationDateDay0", Day, "DropDownListCreationDate0", Month, "TextBoxCreationDateYear0", Year, "TextBoxCreationDateDay1", Day, "DropDownListCreationDateDay1", Month, "TextBoxCreationDateYear1", Year}),
                            ({"3", "TextBoxPublishDay0", "2", "DropDownListPublishMonth0", "1", "TextBoxPublishYear0", "1380", "TextBoxPublishDay1", "2", "DropDownListPublishMonth1", "1", "TextBoxPublishYear1", "1380"}),
                            ({"4", "TextBoxArchiveDaye0", "1", "DropDownListArchiveMonth0", "1", "TextBoxArchiveYear0", "1380", "TextBoxArchiveDaye1", "3", "DropDownListArchiveDaye1", "1", "TextBoxArchiveYear1", "1380"})}
            ' Changing the style posts back with the drop-down as the event target and its new
            ' value.
            b.PostBack("DropDownListSearchStyle", "", New Dictionary(Of String, String) From {{"DropDownListSearchStyle", Search(0)}})
            Assert.Contains(Search(1), b.Html)
            ' Skip(1) starts at the field name, so the pairs line up for Changes.
            Press(b, "ButtonSearch", Search.Skip(1).ToArray)
            Assert.True(Shown(b, "LabelSuccessSearch"), Search(0))
            Assert.Contains(">" & Title & "<", b.Html)
        Next
        ' With the archive range's start day cleared, the search must fail.
        Press(b, "ButtonSearch", "TextBoxArchiveDaye0", "")
        Assert.True(Shown(b, "LabelFaildSearch"))
    End Sub

    <Fact>
    Public Sub TreeLeadsToTheServiceGroupsAndToAGroupsItems()
        Dim Group As Content.ContentCategoriesRow = Nothing
        Dim b = ItemsPage(Group)
        ' The href is HTML-encoded (&amp;). The match finds the node whose text is the new group's
        ' name and whose link opens id=1 on that group. The link is decoded before it is opened.
        Dim Node = Regex.Match(b.Html, "href=""(" & Regex.Escape(PageFile) & "\?id=1&amp;groupid=" & Group.ContentCategoryID & "&amp;[^""]*)""[^>]*>g " & Unique & "<").Groups(1).Value
        Assert.NotEqual("", Node)
        b.Open("CPanel/" & Net.WebUtility.HtmlDecode(Node))
        Assert.Matches("<option selected=""selected"" value=""" & Group.ContentCategoryID & """>", b.Html)
        ' The items view must also link the group's service node back to the groups view (id=0).
        Dim Service = PageFile & "?id=0&amp;treeclick=" & Group.ContentServiceID & "&amp;ownersignature=" & OwnerSignature
        Assert.Contains(Service, b.Html)
        b.Open("CPanel/" & Net.WebUtility.HtmlDecode(Service))
        Assert.Contains(">g " & Unique & "<", b.Html)
    End Sub

    <Fact>
    Public Sub EmptyRequiredFieldsAreStoppedInTheBrowser()
        Dim Html As String
        ' WebClient fetches the page's raw HTML without the Browser helper. The desktop user agent
        ' is sent because the checks look for the client-side validation script that WebForms
        ' writes for script-capable browsers.
        Using c As New Net.WebClient With {.Encoding = Text.Encoding.UTF8}
            c.Headers(Net.HttpRequestHeader.UserAgent) = "Mozilla/5.0 (X11; Linux x86_64) AppleWebKit/537.36 (KHTML, like Gecko) Chrome/120.0 Safari/537.36"
            Html = c.DownloadString(SiteFixture.BaseUrl & "CPanel/" & PageFile & "?id=0")
        End Using
        Assert.Contains("window.ValidatorOnSubmit()", Html)
        Assert.Contains("RequiredFieldValidator3.controltovalidate = ""TextBoxGroupName""", Html)
        Assert.Contains("RequiredFieldValidator4.controltovalidate = ""TextBoxGroupCustomOrder""", Html)
    End Sub
End Class
