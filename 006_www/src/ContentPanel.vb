Imports System.Globalization

''' <summary>
''' What the control-panel content pages (their groups, items, attachments, archive and search
''' views) share and that touches no control of a page of its own: ContentBLL's result codes shown
''' on labels, the check boxes of a grid's rows, the item and attachment commands of the grids,
''' and the Persian dates of their forms.
''' </summary>
Module ContentPanel

    ''' <summary>
    ''' Fills a page's tree with the services of OwnerSignature and, below each, its groups and
    ''' their child groups. A service opens the page's groups view with that service chosen
    ''' (treeclick), a group opens the items view on that group (groupid, serviceid). Cleared
    ''' first, as it runs several times a request.
    ''' </summary>
    Public Sub FillTree(ByVal Tree As TreeView, ByVal Page As String, ByVal OwnerSignature As String)
        Tree.Nodes.Clear()
        Dim ContentBLL As New ContentBLL
        Dim Services As Content.ContentServicesDataTable = ContentBLL.ContentServicesByServiceOwnerSignature(OwnerSignature)
        For Each Service As Content.ContentServicesRow In Services.Rows
            Dim ServiceNode As New TreeNode(Service.Title)
            ServiceNode.NavigateUrl = Page & "?id=0&treeclick=" & Service.ContentServiceID & "&ownersignature=" & OwnerSignature
            Tree.Nodes.Add(ServiceNode)
            Dim Groups As Content.ContentCategoriesDataTable = ContentBLL.ContentCategoryByContentServiceID(Service.ContentServiceID)
            For Each Group As Content.ContentCategoriesRow In Groups.Rows
                ' A group without a parent reads back ParentID 0.
                If Group.ParentID = 0 Then
                    TreeGroup(ServiceNode, Group, Page, OwnerSignature)
                End If
            Next
        Next
    End Sub

    Private Sub TreeGroup(ByVal ParentNode As TreeNode, ByVal Group As Content.ContentCategoriesRow, ByVal Page As String, ByVal OwnerSignature As String)
        Dim GroupNode As New TreeNode(Group.Title)
        GroupNode.NavigateUrl = Page & "?id=1&groupid=" & Group.ContentCategoryID & "&serviceid=" & Group.ContentServiceID & "&ownersignature=" & OwnerSignature
        ParentNode.ChildNodes.Add(GroupNode)
        Dim ContentBLL As New ContentBLL
        Dim Children As Content.ContentCategoriesDataTable = ContentBLL.ContentCategoryByParentID(Group.ContentCategoryID)
        For Each Child As Content.ContentCategoriesRow In Children.Rows
            TreeGroup(GroupNode, Child, Page, OwnerSignature)
        Next
    End Sub

    ''' <summary>
    ''' Runs the item commands that the item grids share on the item in the command argument:
    ''' DeleteNews, and StatusNews and ArchiveNews, which switch the stored flag. Returns ContentBLL's
    ''' result code, or 0 for another command.
    ''' </summary>
    Public Function ContentCommand(ByVal e As GridViewCommandEventArgs) As Integer
        Dim ContentBLL As New ContentBLL
        Dim ContentID As Long = e.CommandArgument
        Select Case e.CommandName
            Case "DeleteNews"
                Return DeleteContent(ContentID)
            Case "StatusNews"
                Dim ContentsRow As Content.ContentsRow = ContentBLL.ContentsByContentID(ContentID).Rows(0)
                Return ContentBLL.UpdateContentsStatus(ContentID, Not ContentsRow.Status)
            Case "ArchiveNews"
                Dim ContentsRow As Content.ContentsRow = ContentBLL.ContentsByContentID(ContentID).Rows(0)
                Return ContentBLL.UpdateArchive(Not ContentsRow.Archived, ContentID)
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Deletes an item with its attachments and returns the result code of the item's delete.
    ''' </summary>
    Public Function DeleteContent(ByVal ContentID As Long) As Integer
        Dim ContentBLL As New ContentBLL
        ContentBLL.DeleteAttachmentByContentID(ContentID)
        Return ContentBLL.DeleteContentByContentID(ContentID)
    End Function

    ''' <summary>
    ''' Runs the attachment commands that the attachment grids share on the attachment in the
    ''' command argument: DeleteAttach, and DefaultAttach, which makes it its item's default (main
    ''' picture), saved as UserID's. Returns ContentBLL's result code, or 0 for another command.
    ''' </summary>
    Public Function AttachCommand(ByVal e As GridViewCommandEventArgs, ByVal UserID As Object) As Integer
        Dim ContentBLL As New ContentBLL
        Select Case e.CommandName
            Case "DeleteAttach"
                Return ContentBLL.DeleteAttachmentByContentAttachmentID(e.CommandArgument)
            Case "DefaultAttach"
                Dim AttachmentsDataTable As Content.ContentAttachmentsDataTable = ContentBLL.ContentAttachmentsByContentAttachmentID(e.CommandArgument)
                Dim AttachmentsRow As Content.ContentAttachmentsRow = AttachmentsDataTable.Rows(0)
                Return ContentBLL.UpdateAttachment(AttachmentsRow.ContentAttachmentID, AttachmentsRow.Title, AttachmentsRow.Description, AttachmentsRow.ContentID, Nothing, AttachmentsRow.VisitCounter, UserID, AttachmentsRow.CustomOrder, AttachmentsRow.Status, True)
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Shows the label for a ContentBLL result code: 1 Success, -2 Duplicate (where given), any
    ''' other Failed.
    ''' </summary>
    Public Sub ShowResult(ByVal Result As Integer, ByVal Success As Label, ByVal Failed As Label, Optional ByVal Duplicate As Label = Nothing)
        If Result = 1 Then
            Success.Visible = True
        ElseIf Result = -2 And Duplicate IsNot Nothing Then
            Duplicate.Visible = True
        Else
            Failed.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Checks or clears the CheckBoxSelect box of every row of a grid.
    ''' </summary>
    Public Sub CheckRows(ByVal Grid As GridView, ByVal Checked As Boolean)
        For Each Row As GridViewRow In Grid.Rows
            CType(Row.FindControl("CheckBoxSelect"), CheckBox).Checked = Checked
        Next
    End Sub

    ''' <summary>
    ''' Deletes, through Delete, the ID (HiddenFieldID) of every row whose CheckBoxSelect box is
    ''' checked. Shows Success when each delete gave 1 and Failed when one did not; with nothing
    ''' checked neither.
    ''' </summary>
    Public Sub DeleteChecked(ByVal Grid As GridView, ByVal Delete As Func(Of Long, Integer), ByVal Success As Label, ByVal Failed As Label)
        Dim Selected, Deleted As Integer
        For Each Row As GridViewRow In Grid.Rows
            If CType(Row.FindControl("CheckBoxSelect"), CheckBox).Checked Then
                Selected += 1
                If Delete(CType(Row.FindControl("HiddenFieldID"), HiddenField).Value) = 1 Then
                    Deleted += 1
                End If
            End If
        Next
        Success.Visible = Selected <> 0 And Selected = Deleted
        Failed.Visible = Selected <> Deleted
    End Sub

    ''' <summary>
    ''' Whether an upload's file name ends as a picture does (.jpg, .jpeg, .gif, .png, .bmp).
    ''' </summary>
    Public Function IsImage(ByVal Upload As FileUpload) As Boolean
        Select Case IO.Path.GetExtension(Upload.FileName).ToLower()
            Case ".jpg", ".jpeg", ".gif", ".png", ".bmp"
                Return True
        End Select
        Return False
    End Function

    ''' <summary>
    ''' A Persian day, month and year as a date (1, 1, 1403 gives 20 March 2024); Nothing when the
    ''' day or the year is blank. A day that the month lacks, or text that is no number, throws.
    ''' </summary>
    Public Function PersianDate(ByVal Day As String, ByVal Month As String, ByVal Year As String) As Date?
        If Day = "" Or Year = "" Then
            Return Nothing
        End If
        Return New PersianCalendar().ToDateTime(Year, Month, Day, 0, 0, 0, 0)
    End Function

    ''' <summary>
    ''' Shows a date in a Persian day, month and year input; Nothing clears them.
    ''' </summary>
    Public Sub ShowPersianDate(ByVal Value As Date?, ByVal Day As TextBox, ByVal Month As DropDownList, ByVal Year As TextBox)
        Dim Persian As New PersianCalendar()
        If Value.HasValue Then
            Day.Text = Persian.GetDayOfMonth(Value.Value)
            Month.SelectedValue = Persian.GetMonth(Value.Value)
            Year.Text = Persian.GetYear(Value.Value)
        Else
            Day.Text = ""
            Month.SelectedIndex = 0
            Year.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Keeps a Persian date of a search form in a hidden field as a sortable date, moved on by
    ''' Days days less a second (1 makes it the end of its day).
    ''' </summary>
    Public Sub SearchDates(ByVal Field As HiddenField, ByVal Day As TextBox, ByVal Month As DropDownList, ByVal Year As TextBox, ByVal Days As Integer)
        Dim Value As Date = PersianDate(Day.Text, Month.SelectedValue, Year.Text).Value
        Field.Value = Value.AddDays(Days).AddSeconds(-Days).ToString("s")
    End Sub

End Module
