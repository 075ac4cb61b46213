''' <summary>
''' The members and handlers of the Articals page that Page_Load, ResetForm and ButtonRegister_Click
''' call and the markup wires: the tree and lists, then the page's views in their order (0 groups,
''' 1 items, 2 attachments, 3 an item's details, 4 archived items, 5 search). What the content
''' pages share (grid commands, checked rows, result labels, Persian dates) is in ContentPanel.
''' </summary>
Partial Public Class Articals
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' The owner signature of the services this page manages (Page_Load creates the first one with
    ''' it when the query's ownersignature names no service).
    ''' </summary>
    Private Const OwnerSignature As String = "articals"
    ''' <summary>
    ''' The title of the attachment that holds an item's main picture (its default attachment).
    ''' </summary>
    Private Const MainPictureTitle As String = "تصویر اصلی"

#Region "Tree and lists"

    ''' <summary>
    ''' Fills TreeViewNews with the page's services and their groups.
    ''' </summary>
    Public Sub TreeView()
        ' FillTree clears the tree before refilling it, so calling TreeView more than once in a
        ' request does not duplicate nodes. Service nodes link to view 0 with treeclick, and group
        ' nodes link to view 1 with groupid and serviceid.
        FillTree(TreeViewNews, "Articals.aspx", OwnerSignature)
    End Sub

    ''' <summary>
    ''' Fills DropDownListServices with the page's services.
    ''' </summary>
    Public Sub DropDownListService()
        ' Binding replaces the list's items with the rows the data source returns, so any earlier
        ' selection has to be restored by whoever calls this.
        DropDownListServices.DataSource = ObjectDataSourceDropDownListOwnerSignature
        DropDownListServices.DataBind()
    End Sub

    ''' <summary>
    ''' Shows the items' select-all/none/delete links only when GridViewNews has rows.
    ''' </summary>
    Public Sub NewsSellectTable()
        ' Every handler that rebinds GridViewNews calls this next, so the links follow the new row
        ' count. For example, deleting the last item hides them.
        Tablex.Visible = GridViewNews.Rows.Count <> 0
    End Sub

    ''' <summary>
    ''' Shows the attachments' select-all/none/delete links (Table22) only when GridViewAttachments
    ''' has rows. It is called after each rebind of that grid.
    ''' </summary>
    Public Sub AttachTable()
        Table22.Visible = GridViewAttachments.Rows.Count <> 0
    End Sub

    ''' <summary>
    ''' Shows the archived items' select-all/none/delete links (GroupNameTable0) only when
    ''' GridViewNewsArchive has rows.
    ''' </summary>
    Public Sub GroupName()
        GroupNameTable0.Visible = GridViewNewsArchive.Rows.Count <> 0
    End Sub

    ''' <summary>
    ''' Shows the title of the item whose attachments view 2 manages (HiddenFieldContentID).
    ''' </summary>
    Public Sub NewsTitle()
        Dim bll As New ContentBLL()
        Dim dta As Content.ContentsDataTable = bll.ContentsByContentID(HiddenFieldContentID.Value)
        ' Rows(0) requires HiddenFieldContentID to name a stored item, because an empty table
        ' throws here.
        Dim dRow As Content.ContentsRow = dta.Rows(0)
        LabelNewsTitle.Text = dRow.Title
    End Sub

#End Region

#Region "Groups (view 0)"

    ''' <summary>
    ''' A change of service only calls ResetForm, the same call that follows each group delete
    ''' below.
    ''' </summary>
    Protected Sub DropDownListServices_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropDownListServices.SelectedIndexChanged
        Call ResetForm()
    End Sub

    Protected Sub GridViewContentsGroup_RowCommand(ByVal sender As Object, ByVal e As GridViewCommandEventArgs) Handles GridViewContentsGroup.RowCommand
        Dim bll As New ContentBLL()
        ' For both group commands, CommandArgument carries the group's ContentCategoryID.
        If e.CommandName = "EditGroup" Then
            Dim dta As Content.ContentCategoriesDataTable = bll.ContentCategoryByContentCategoryID(e.CommandArgument)
            Dim dRow As Content.ContentCategoriesRow = dta.Rows(0)
            TextBoxGroupName.Text = dRow.Title
            DropDownListGroupParentName.SelectedValue = dRow.ParentID
            ' ButtonRegister_Click puts "http://" before the address again.
            TextBoxUrl.Text = Replace(dRow.URL, "http://", "")
            ' A selection only matches when one of the list's item values equals the row value's
            ' ToString text.
            RadioButtonListGroupStatus.SelectedValue = dRow.Status.ToString()
            TextBoxGroupCustomOrder.Text = dRow.CustomOrder
            ' These two hidden fields carry the edited group across the postback, so
            ' ButtonRegister_Click can revise this group instead of inserting a new one.
            HiddenFieldContentCategoryID.Value = dRow.ContentCategoryID
            HiddenFieldPageMode.Value = "Update"
            ButtonRegister.Text = "به روز رسانی"
        ElseIf e.CommandName = "DeleteGroup" Then
            ' No duplicate label is passed, so a -2 from the delete shows LabelFaildGroup like any
            ' other failure.
            ShowResult(bll.DeleteContentCategoryByContentCategoryID(e.CommandArgument), LabelSuccessGroup, LabelFaildGroup)
            Call ResetForm()
        End If
    End Sub

    Protected Sub LinkButtonSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonSelectAll.Click
        ' CheckRows only touches the rows bound at this moment, which is the current grid page.
        CheckRows(GridViewContentsGroup, True)
    End Sub

    Protected Sub LinkButtonSelectnone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonSelectnone.Click
        CheckRows(GridViewContentsGroup, False)
    End Sub

    Protected Sub LinkButtonSelectedDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonSelectedDelete.Click
        Dim bll As New ContentBLL()
        ' AddressOf binds the BLL method to Func(Of Long, Integer). DeleteChecked then calls it
        ' with each checked row's HiddenFieldID. With nothing checked, no label shows, but
        ' ResetForm still runs.
        DeleteChecked(GridViewContentsGroup, AddressOf bll.DeleteContentCategoryByContentCategoryID, LabelSuccessGroup, LabelFaildGroup)
        Call ResetForm()
    End Sub

#End Region

#Region "Items (view 1)"

    ''' <summary>
    ''' Saves the item, inserting or updating as HiddenFieldPageModeNews says. Detail holds the brief
    ''' and the text as "brief###text" (the article controls show field 0 in lists and field 3 in
    ''' details). Dates are entered in the Persian calendar; blank ones are stored as null. A main
    ''' picture replaces the item's default attachment.
    ''' </summary>
    Protected Sub ButtonRegistenNews_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRegistenNews.Click
        ' These are nullable, so a blank day or year reaches the database as null rather than
        ' failing.
        Dim PublishDate, ArchiveDate As Date?
        Try
            ' PersianDate throws for a day the month lacks or for text that is not a number. For
            ' example, day 31 of month 7 throws, because Persian months 7 to 12 have at most 30
            ' days. The catch shows the label and stops before anything is written.
            PublishDate = PersianDate(TextBoxPublishDay.Text, DropDownListPublishMonth.SelectedValue, TextBoxPublishYear.Text)
        Catch ex As Exception
            LabelWrongPublishDate.Visible = True
            Return
        End Try
        Try
            ' The archive date is only checked once the publish date has parsed, so at most one
            ' date label shows per click.
            ArchiveDate = PersianDate(TextBoxArchiveDay.Text, DropDownListArchiveMonthMonth.SelectedValue, TextBoxArchiveYear.Text)
        Catch ex As Exception
            LabelWrongArchiveDate.Visible = True
            Return
        End Try
        ' Only the file name's extension is tested. With no file, HasFile is False and the upload
        ' is optional.
        If FileUploadNewsmainpicture.HasFile And Not IsImage(FileUploadNewsmainpicture) Then
            LabelWrongImage.Visible = True
            Return
        End If
        Dim bll As New ContentBLL()
        ' EditNews splits this on "#" into at most four parts. "brief###text" becomes "brief", "",
        ' "", "text", which is why the text is read back from part 3.
        Dim Detail As String = EditorNewsBrif.Text & "###" & EditorNewsDetails.Text
        Dim ContentID As Long
        Dim Result As Integer
        ' If the mode is neither Insert nor Update, Result stays 0 and ShowResult shows the
        ' failure label.
        If HiddenFieldPageModeNews.Value = "Insert" Then
            ' Gives the new item's ID (above 999) in place of 1.
            Result = bll.InsertNewContentReturnScopeIdentity(DropDownListNewsGroup.SelectedValue, TextBoxNewsTitr.Text, Detail, Date.Now, PublishDate, ArchiveDate, TextBoxNewsCustomOrder.Text, 0, Session("UserID"), RadioButtonListNewsArchive.SelectedValue, RadioButtonListNews.SelectedValue)
            If Result > 999 Then
                ContentID = Result
                Result = 1
            End If
        ElseIf HiddenFieldPageModeNews.Value = "Update" Then
            ' The ID, creation date and visit counter come from the hidden fields that EditNews
            ' filled, so an update writes the creation date and counter back unchanged.
            ContentID = HiddenFieldContentsID.Value
            Result = bll.UpdateContent(ContentID, DropDownListNewsGroup.SelectedValue, TextBoxNewsTitr.Text, Detail, New Date(CLng(HiddenFieldCreationDate.Value)), PublishDate, ArchiveDate, TextBoxNewsCustomOrder.Text, HiddenFieldVisitCounter.Value, Session("UserID"), RadioButtonListNewsArchive.SelectedValue, RadioButtonListNews.SelectedValue)
        End If
        ' The picture is saved only after the item itself saved. On insert, ContentID is set only
        ' when the returned identity was above 999.
        If Result = 1 And FileUploadNewsmainpicture.HasFile Then
            ' The old default attachment is removed first, so the item keeps a single main
            ' picture. The add below passes True for both status and default, in the positions
            ' ButtonRegisterAttach_Click fills from its status and default lists.
            bll.DeleteContentAttachmentByContentIDAndIsDefaultTrue(ContentID)
            Result = bll.AddNewFileAttachmentDataBaseMode(MainPictureTitle, "", ContentID, 0, Session("UserID"), 0, True, FileUploadNewsmainpicture.FileBytes, MimeMapping.GetMimeMapping(FileUploadNewsmainpicture.FileName), True)
        End If
        ' A -2 from the save shows LabelDublicateNews. Any code other than 1 or -2 shows
        ' LabelFaildNews.
        ShowResult(Result, LabelSuccessNews, LabelFaildNews, LabelDublicateNews)
        ' On failure the form keeps its inputs and mode, so the user can correct them and
        ' resubmit.
        If Result = 1 Then
            Call ResetNewsForm()
        End If
        GridViewNews.DataBind()
        Call NewsSellectTable()
    End Sub

    Protected Sub LinkButtonDeleteMainPic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonDeleteMainPic.Click
        Dim bll As New ContentBLL()
        ' HiddenFieldContentsID holds the item that EditNews last loaded. This link is only
        ' visible while the form is in update mode.
        ShowResult(bll.DeleteContentAttachmentByContentIDAndIsDefaultTrue(HiddenFieldContentsID.Value), LabelSuccessNews, LabelFaildNews)
    End Sub

    Protected Sub GridViewNews_RowCommand(ByVal sender As Object, ByVal e As GridViewCommandEventArgs) Handles GridViewNews.RowCommand
        If e.CommandName = "EditNews" Then
            ' In all item commands, CommandArgument is the item's ContentID.
            Call EditNews(e.CommandArgument)
        ElseIf e.CommandName = "AttachNews" Then
            ' The redirect leaves this request and passes the item's ID in attachtoid for the
            ' attachments view.
            Response.Redirect("Articals.aspx?id=2&attachtoid=" & e.CommandArgument)
        Else
            ' ContentCommand handles DeleteNews, StatusNews and ArchiveNews. Any other command
            ' name returns 0 and shows LabelFaildNews.
            ShowResult(ContentCommand(e), LabelSuccessNews, LabelFaildNews)
            GridViewNews.DataBind()
            Call NewsSellectTable()
        End If
    End Sub

    Protected Sub LinkButtonSellectAl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonSellectAl.Click
        CheckRows(GridViewNews, True)
    End Sub

    Protected Sub LinkButtonSelectNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonSelectNo.Click
        CheckRows(GridViewNews, False)
    End Sub

    Protected Sub LinkButtonDelAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonDelAll.Click
        ' DeleteContent removes each item's attachments before the item itself.
        DeleteChecked(GridViewNews, AddressOf DeleteContent, LabelSuccessNews, LabelFaildNews)
        GridViewNews.DataBind()
        Call NewsSellectTable()
    End Sub

    ''' <summary>
    ''' Loads an item into the item form and turns the form to updating it.
    ''' </summary>
    Private Sub EditNews(ByVal ContentID As Long)
        Dim bll As New ContentBLL()
        Dim dta As Content.ContentsDataTable = bll.ContentsByContentID(ContentID)
        Dim dRow As Content.ContentsRow = dta.Rows(0)
        ' The limit of 4 keeps any further "#" characters inside the last part.
        Dim Detail As String() = dRow.Detail.Split(New Char() {"#"c}, 4)
        TextBoxNewsTitr.Text = dRow.Title
        EditorNewsBrif.Text = Detail(0)
        EditorNewsDetails.Text = Detail(3)
        ' A null date becomes an empty Date?, which makes ShowPersianDate clear its three inputs.
        ShowPersianDate(If(dRow.IsPublishDateNull, New Date?(), dRow.PublishDate), TextBoxPublishDay, DropDownListPublishMonth, TextBoxPublishYear)
        ShowPersianDate(If(dRow.IsArchiveDateNull, New Date?(), dRow.ArchiveDate), TextBoxArchiveDay, DropDownListArchiveMonthMonth, TextBoxArchiveYear)
        RadioButtonListNews.SelectedValue = dRow.Status.ToString()
        RadioButtonListNewsArchive.SelectedValue = dRow.Archived.ToString()
        TextBoxNewsCustomOrder.Text = dRow.CustomOrder
        HiddenFieldContentsID.Value = ContentID
        ' Storing the ticks as text lets ButtonRegistenNews_Click rebuild the exact creation date
        ' with New Date(CLng(...)).
        HiddenFieldCreationDate.Value = dRow.CreationDate.Ticks
        HiddenFieldVisitCounter.Value = dRow.VisitCounter
        HiddenFieldPageModeNews.Value = "Update"
        ButtonRegistenNews.Text = "به روز رسانی"
        LinkButtonDeleteMainPic.Visible = True
    End Sub

    ''' <summary>
    ''' Puts the item form back into insert mode with blank inputs. It runs only after a successful
    ''' save.
    ''' </summary>
    Private Sub ResetNewsForm()
        TextBoxNewsTitr.Text = ""
        EditorNewsBrif.Text = ""
        EditorNewsDetails.Text = ""
        ShowPersianDate(Nothing, TextBoxPublishDay, DropDownListPublishMonth, TextBoxPublishYear)
        ShowPersianDate(Nothing, TextBoxArchiveDay, DropDownListArchiveMonthMonth, TextBoxArchiveYear)
        RadioButtonListNews.SelectedIndex = 0
        RadioButtonListNewsArchive.SelectedIndex = 0
        ' The integer 0 is converted to the text "0", so the custom order field starts at zero.
        TextBoxNewsCustomOrder.Text = 0
        HiddenFieldPageModeNews.Value = "Insert"
        ButtonRegistenNews.Text = "  ثبت  "
        LinkButtonDeleteMainPic.Visible = False
    End Sub

#End Region

#Region "Attachments (view 2) and an item's details (view 3)"

    ''' <summary>
    ''' Saves an attachment of the item in HiddenFieldContentID, inserting (a file is required) or
    ''' updating (a new file replaces the stored one) as HiddenFieldPageModeAttach says. Files are
    ''' kept in the database.
    ''' </summary>
    Protected Sub ButtonRegisterAttach_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRegisterAttach.Click
        ' The extension check runs in both modes, before the insert's required-file check.
        If FileUploadNewsAttachment.HasFile And Not IsImage(FileUploadNewsAttachment) Then
            LabelWrongImage0.Visible = True
            Return
        End If
        Dim bll As New ContentBLL()
        Dim Result As Integer
        If HiddenFieldPageModeAttach.Value = "Insert" Then
            ' Only an insert requires a file; an update without one keeps the stored file.
            If Not FileUploadNewsAttachment.HasFile Then
                LabelReqFile.Visible = True
                Return
            End If
            Result = bll.AddNewFileAttachmentDataBaseMode(TextBoxAttachmentTitle.Text, EditorAttachmentDetail.Text, HiddenFieldContentID.Value, 0, Session("UserID"), TextBoxAttachmentCustomOrder.Text, RadioButtonListAttachmentStatus.SelectedValue, FileUploadNewsAttachment.FileBytes, MimeMapping.GetMimeMapping(FileUploadNewsAttachment.FileName), CBool(RadioButtonListIsDefault.SelectedValue))
        ElseIf HiddenFieldPageModeAttach.Value = "Update" Then
            ' The visit counter comes back from the hidden field that the edit command filled, so
            ' updating does not reset it.
            Result = bll.UpdateAttachment(HiddenFieldAttachmentID.Value, TextBoxAttachmentTitle.Text, EditorAttachmentDetail.Text, HiddenFieldContentID.Value, Nothing, HiddenFieldVisitorCounterAttachment.Value, Session("UserID"), TextBoxAttachmentCustomOrder.Text, RadioButtonListAttachmentStatus.SelectedValue, CBool(RadioButtonListIsDefault.SelectedValue))
            ' The stored file is replaced only after the details were saved. The file update's
            ' result then becomes the one shown.
            If Result = 1 And FileUploadNewsAttachment.HasFile Then
                Result = bll.UpdateFile(HiddenFieldAttachmentID.Value, FileUploadNewsAttachment.FileBytes, MimeMapping.GetMimeMapping(FileUploadNewsAttachment.FileName))
            End If
        End If
        ShowResult(Result, LabelSuccessAttach, LabelFaildAttach, LabelDublicateAttachment)
        If Result = 1 Then
            Call ResetAttachForm()
        End If
        GridViewAttachments.DataBind()
        Call AttachTable()
    End Sub

    Protected Sub GridViewAttachments_RowCommand(ByVal sender As Object, ByVal e As GridViewCommandEventArgs) Handles GridViewAttachments.RowCommand
        If e.CommandName = "EditAttach" Then
            Dim bll As New ContentBLL()
            ' For attachment commands, CommandArgument is the ContentAttachmentID.
            Dim dta As Content.ContentAttachmentsDataTable = bll.ContentAttachmentsByContentAttachmentID(e.CommandArgument)
            Dim dRow As Content.ContentAttachmentsRow = dta.Rows(0)
            TextBoxAttachmentTitle.Text = dRow.Title
            EditorAttachmentDetail.Text = dRow.Description
            RadioButtonListIsDefault.SelectedValue = dRow.IsDefault.ToString()
            RadioButtonListAttachmentStatus.SelectedValue = dRow.Status.ToString()
            TextBoxAttachmentCustomOrder.Text = dRow.CustomOrder
            HiddenFieldAttachmentID.Value = dRow.ContentAttachmentID
            HiddenFieldVisitorCounterAttachment.Value = dRow.VisitCounter
            HiddenFieldPageModeAttach.Value = "Update"
            ButtonRegisterAttach.Text = "به روز رسانی"
        Else
            ' AttachCommand handles DeleteAttach and DefaultAttach. Any other name returns 0 and
            ' shows LabelFaildAttach.
            ShowResult(AttachCommand(e, Session("UserID")), LabelSuccessAttach, LabelFaildAttach)
            GridViewAttachments.DataBind()
            Call AttachTable()
        End If
    End Sub

    Protected Sub LinkButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButton1.Click
        CheckRows(GridViewAttachments, True)
    End Sub

    Protected Sub LinkButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButton2.Click
        CheckRows(GridViewAttachments, False)
    End Sub

    Protected Sub LinkButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButton3.Click
        Dim bll As New ContentBLL()
        ' Each checked row's HiddenFieldID is passed to the attachment delete. All must return 1
        ' for LabelSuccessAttach to show.
        DeleteChecked(GridViewAttachments, AddressOf bll.DeleteAttachmentByContentAttachmentID, LabelSuccessAttach, LabelFaildAttach)
        GridViewAttachments.DataBind()
        Call AttachTable()
    End Sub

    Protected Sub GridViewAttachmentsNewsDetails_RowCommand(ByVal sender As Object, ByVal e As GridViewCommandEventArgs) Handles GridViewAttachmentsNewsDetails.RowCommand
        ' This grid shares the attachment commands of view 2 but rebinds only itself.
        ShowResult(AttachCommand(e, Session("UserID")), LabelSuccessNewsDetail, LabelFaildNewsDetail)
        GridViewAttachmentsNewsDetails.DataBind()
    End Sub

    ''' <summary>
    ''' HiddenFieldContentID is left as it is, so the next attachment still goes to the same item.
    ''' </summary>
    Private Sub ResetAttachForm()
        TextBoxAttachmentTitle.Text = ""
        EditorAttachmentDetail.Text = ""
        RadioButtonListIsDefault.SelectedIndex = 0
        RadioButtonListAttachmentStatus.SelectedIndex = 0
        TextBoxAttachmentCustomOrder.Text = 0
        HiddenFieldPageModeAttach.Value = "Insert"
        ButtonRegisterAttach.Text = "  ثبت  "
    End Sub

#End Region

#Region "Archived items (view 4) and search (view 5)"

    Protected Sub GridViewNewsArchive_RowCommand(ByVal sender As Object, ByVal e As GridViewCommandEventArgs) Handles GridViewNewsArchive.RowCommand
        ' Same item commands as view 1. After the rebind, GroupName refreshes the visibility of
        ' the links.
        ShowResult(ContentCommand(e), LabelSuccessArchive, LabelFaildArchive)
        GridViewNewsArchive.DataBind()
        Call GroupName()
    End Sub

    Protected Sub LinkButtonSelectAll0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonSelectAll0.Click
        CheckRows(GridViewNewsArchive, True)
    End Sub

    Protected Sub LinkButtonSelectnone0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonSelectnone0.Click
        CheckRows(GridViewNewsArchive, False)
    End Sub

    Protected Sub LinkButtonSelectedDelete0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonSelectedDelete0.Click
        ' DeleteContent also removes each archived item's attachments.
        DeleteChecked(GridViewNewsArchive, AddressOf DeleteContent, LabelSuccessArchive, LabelFaildArchive)
        GridViewNewsArchive.DataBind()
        Call GroupName()
    End Sub

    Protected Sub DropDownListSearchStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropDownListSearchStyle.SelectedIndexChanged
        ' Changing the style only repoints the data source and shows its criteria row. No search
        ' runs until ButtonSearch_Click.
        Call SetObjectDataSourceNewsSearch()
    End Sub

    ''' <summary>
    ''' Searches in the style DropDownListSearchStyle picks. A date range is entered as two Persian
    ''' dates and kept in its two hidden fields (the data source's parameters), the second taken to
    ''' the end of its day; a blank or wrong date shows LabelFaildSearch.
    ''' </summary>
    Protected Sub ButtonSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        Try
            ' Styles 0 and 1 need no dates, so no Case handles them.
            Select Case DropDownListSearchStyle.SelectedIndex
                Case 2
                    ' Days 0 keeps midnight, and Days 1 moves the date one day on, less a second.
                    ' For example, 1/1/1403 to 1/1/1403 gives 2024-03-20T00:00:00 to
                    ' 2024-03-20T23:59:59. A blank date makes PersianDate return Nothing, its
                    ' Value throws, and the catch shows LabelFaildSearch.
                    SearchDates(HiddenFieldCD1, TextBoxCreationDateDay0, DropDownListCreationDate0, TextBoxCreationDateYear0, 0)
                    SearchDates(HiddenFieldCD2, TextBoxCreationDateDay1, DropDownListCreationDateDay1, TextBoxCreationDateYear1, 1)
                Case 3
                    SearchDates(HiddenFieldPD1, TextBoxPublishDay0, DropDownListPublishMonth0, TextBoxPublishYear0, 0)
                    SearchDates(HiddenFieldPD2, TextBoxPublishDay1, DropDownListPublishMonth1, TextBoxPublishYear1, 1)
                Case 4
                    SearchDates(HiddenFieldAD1, TextBoxArchiveDaye0, DropDownListArchiveMonth0, TextBoxArchiveYear0, 0)
                    SearchDates(HiddenFieldAD2, TextBoxArchiveDaye1, DropDownListArchiveDaye1, TextBoxArchiveYear1, 1)
            End Select
        Catch ex As Exception
            LabelFaildSearch.Visible = True
            Return
        End Try
        ' The data source is pointed only after the hidden fields hold the new dates that its
        ' parameters read.
        Call SetObjectDataSourceNewsSearch()
        GridViewNewsArchive0.DataBind()
        GroupNameTable1.Visible = GridViewNewsArchive0.Rows.Count <> 0
        LabelSuccessSearch.Visible = GridViewNewsArchive0.Rows.Count <> 0
        ' An empty result shows LabelFaildSearch and hides the selection links.
        LabelFaildSearch.Visible = GridViewNewsArchive0.Rows.Count = 0
    End Sub

    Protected Sub GridViewNewsArchive0_RowCommand(ByVal sender As Object, ByVal e As GridViewCommandEventArgs) Handles GridViewNewsArchive0.RowCommand
        ShowResult(ContentCommand(e), LabelSuccessSearch, LabelFaildSearch)
        ' A DataSource set in code is not kept across postbacks, so the grid must be repointed
        ' before it can rebind after a command.
        Call SetObjectDataSourceNewsSearch()
        GridViewNewsArchive0.DataBind()
        GroupNameTable1.Visible = GridViewNewsArchive0.Rows.Count <> 0
    End Sub

    ''' <summary>
    ''' Shows the search criteria row of the style DropDownListSearchStyle picks (0 title, 1 keyword,
    ''' 2 creation, 3 publish, 4 archive date) and points ObjectDataSourceNewsTitleSearch, the one
    ''' search source, at its ContentBLL method and the inputs or hidden fields it takes, for
    ''' GridViewNewsArchive0.
    ''' </summary>
    Private Sub SetObjectDataSourceNewsSearch()
        Dim Style As Integer = DropDownListSearchStyle.SelectedIndex
        ' Exactly one criteria row is visible, namely the one whose index equals the style.
        ByTitle.Visible = Style = 0
        ByKeyWord.Visible = Style = 1
        ByCrationDate.Visible = Style = 2
        ByPublishDate.Visible = Style = 3
        ByArchiveDate.Visible = Style = 4
        ' The order of this array must follow the search styles 0 to 4, because the style indexes
        ' it directly.
        Dim Methods As String() = {"ContentsSearchByTitle", "ContentsSearchByKeyword", "ContentsSearchByCreationDate", "ContentsSearchByPublishDate", "ContentsSearchByArchiveDate"}
        ' Row Style - 2 holds a date style's fields: style 2 uses creation, 3 uses publish, 4 uses
        ' archive.
        Dim Dates As HiddenField(,) = {{HiddenFieldCD1, HiddenFieldCD2}, {HiddenFieldPD1, HiddenFieldPD2}, {HiddenFieldAD1, HiddenFieldAD2}}
        Dim Parameters As ParameterCollection = ObjectDataSourceNewsTitleSearch.SelectParameters
        ObjectDataSourceNewsTitleSearch.SelectMethod = Methods(Style)
        ' Clearing drops the previous style's parameters, which would otherwise no longer match
        ' the new select method.
        Parameters.Clear()
        If Style = 0 Then
            ' A ControlParameter finds its control by ID and reads the named property when the
            ' select runs.
            Parameters.Add(New ControlParameter("Title", "TextBoxNewsTitleSearch", "Text"))
        ElseIf Style = 1 Then
            Parameters.Add(New ControlParameter("Keyword", "TextBoxNewsTitleSearch0", "Text"))
        Else
            ' TypeCode.DateTime converts the hidden field's sortable "s" text, which SearchDates
            ' wrote, into the DateTime parameter.
            Parameters.Add(New ControlParameter("DateOne", TypeCode.DateTime, Dates(Style - 2, 0).ID, "Value"))
            Parameters.Add(New ControlParameter("DateTwo", TypeCode.DateTime, Dates(Style - 2, 1).ID, "Value"))
        End If
        GridViewNewsArchive0.DataSource = ObjectDataSourceNewsTitleSearch
    End Sub

#End Region

End Class
