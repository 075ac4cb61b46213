Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ContentTableAdapters

Partial Public Class News
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Looks up the category and returns its URL, or Nothing when the URL is empty. The function
    ''' has no declared return type, so it returns Object. The first row is read without a check, so
    ''' the ID must name an existing category.
    ''' </summary>
    Public Function UrlLink(ByVal ContentCategoryID As Long)
        Dim obj As ContentBLL = New ContentBLL()
        Dim dta As Content.ContentCategoriesDataTable = obj.ContentCategoryByContentCategoryID(ContentCategoryID)
        Dim dRow As Content.ContentCategoriesRow = dta.Rows(0)
        Dim url As String = dRow.URL
        If url <> "" Then
            Return dRow.URL
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' The parameter is untyped so it can receive DBNull.Value from a data-bound field. A category
    ''' with no parent gets the fixed "none" text, and any other value is looked up as a category ID
    ''' and its title is returned.
    ''' </summary>
    Public Function ParentName(ByVal ContentCategoryID) As String
        If ContentCategoryID Is DBNull.Value Then
            Return "هیچکدام"
        Else
            Dim obj As ContentBLL = New ContentBLL()
            Dim dta As Content.ContentCategoriesDataTable = obj.ContentCategoryByContentCategoryID(ContentCategoryID)
            Dim drow As Content.ContentCategoriesRow = dta.Rows(0)
            Return drow.Title
        End If
    End Function

    ''' <summary>
    ''' Returns the title of the service with this ID. The untyped argument is passed to the lookup
    ''' as it comes, and the first row is read without a check, so the service must exist.
    ''' </summary>
    Public Function ServiceName(ByVal ContentServiceID) As String
        Dim obj As ContentBLL = New ContentBLL()
        Dim dta As Content.ContentServicesDataTable = obj.ContentServiceByContentServiceID(ContentServiceID)
        Dim drow As Content.ContentServicesRow = dta.Rows(0)
        Return drow.Title

    End Function

    ''' <summary>
    ''' Each call queries the database for the item and picks one of two image paths from its
    ''' Archived flag.
    ''' </summary>
    Public Function IsArchive(ByVal ContentID As Long) As String
        Dim obj As ContentBLL = New ContentBLL()
        Dim dta As Content.ContentsDataTable = obj.ContentsByContentID(ContentID)
        Dim dRow As Content.ContentsRow = dta.Rows(0)
        Dim flag As Boolean = dRow.Archived
        If flag = True Then
            Return "~/CPanel/Images/Archive.png"
        Else
            Return "~/CPanel/Images/NoArchive.png"
        End If
    End Function

    ''' <summary>
    ''' True maps to the Unlock image and False to the Lock image.
    ''' </summary>
    Public Function CategoryStatus(ByVal Stutus As Boolean) As String
        Select Case Stutus
            Case True
                Return "~/CPanel/Images/Unlock.jpg"
            Case False
                Return "~/CPanel/Images/Lock.jpg"
            Case Else
                Return Nothing
        End Select

    End Function


    ''' <summary>
    ''' Puts the group form back to its starting state. It empties the name, zeroes the order boxes
    ''' and rebinds the parent list with only the leading "(none)" entry added by hand. That entry's
    ''' value 0 is what ButtonRegister_Click reads as "no parent". Both grids and the tree are then
    ''' refreshed.
    ''' </summary>
    Public Sub ResetForm()
        TextBoxGroupName.Text = ""
        TextBoxGroupCustomOrder.Text = 0
        TextBoxGroupName.Focus()
        DropDownListGroupParentName.Items.Clear()
        Dim NoRecord As New ListItem
        NoRecord.Text = "(هیچکدام)"
        NoRecord.Value = 0
        DropDownListGroupParentName.Items.Add(NoRecord)
        DropDownListGroupParentName.DataBind()
        GridViewContentsGroup.DataBind()
        TextBoxGroupCustomOrder.Text = 0
        RadioButtonListAttachmentStatus.SelectedIndex = 0
        TextBoxAttachmentCustomOrder.Text = 0
        TextBoxNewsCustomOrder.Text = 0
        TextBoxUrl.Text = ""
        ' The tree is rebuilt so a group that was just added, changed or deleted appears in it.
        Call TreeView()
        ' This runs after GridViewContentsGroup.DataBind, so Rows.Count reflects the fresh data.
        ' Reading it before the bind would show the stale row count.
        If GridViewContentsGroup.Rows.Count = 0 Then
            GroupNameTable.Visible = False
        End If
        If GridViewContentsGroup.Rows.Count <> 0 Then
            GroupNameTable.Visible = True
        End If
        RadioButtonListGroupStatus.SelectedIndex = 0
    End Sub


    ''' <summary>
    ''' Runs on every request, postbacks included. It first refreshes the select-all row of the view
    ''' that the query's id names, then binds the lists on the first request, and then picks the
    ''' view.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim bll As New ContentBLL()
        ' When the count of services for the query's ownersignature comes back as exactly 1, a
        ' service with owner signature "news" is inserted for the session's user. This check runs
        ' on every load, postbacks included.
        If bll.CountContentServicesByOwnerSignature(Request.QueryString("ownersignature")) = 1 Then
            bll.InsertNewService("سرویس خبری فارسی", "news", True, 0, Session("UserID"))
        End If
        ' A missing id converts to 0, which is the groups view. A non-numeric id makes the
        ' conversion throw.
        Dim PageID As Integer = Request.QueryString("id")
        ' Ids 4, 5, 1 and 2 refresh the select-all/delete rows of the archive, search, items and
        ' attachments views. Id 0 is handled further down, and any other id changes nothing here.
        If PageID = 4 Then
            Call SellectAllButtons()
        ElseIf PageID = 5 Then
            Call SearchSellectAll()
        ElseIf PageID = 1 Then
            Call NewsSellectTable()
        Else
            If PageID = 2 Then
                Call AttachTable()
            End If
        End If
        ' On the first request only, the order boxes start at 0 and the services list and tree are
        ' filled. On postbacks the values come from view state.
        If Page.IsPostBack = False Then
            TextBoxGroupCustomOrder.Text = 0
            TextBoxAttachmentCustomOrder.Text = 0
            TextBoxNewsCustomOrder.Text = 0
            Call DropDownListService()
            Call TreeView()
        End If

        ' In the groups view, GroupNameTable shows only when the group grid has rows.
        If Request.QueryString("id") = 0 Then
            If GridViewContentsGroup.Rows.Count = 0 Then
                GroupNameTable.Visible = False
            End If
            If GridViewContentsGroup.Rows.Count <> 0 Then
                GroupNameTable.Visible = True
            End If
        End If
        Dim i As Integer = Request.QueryString("id")

        ' The query's id picks the MultiView view directly. An id outside the range of views makes
        ' the ActiveViewIndex setter throw.
        MultiViewContentGroup.ActiveViewIndex = i
        If Page.IsPostBack = False Then


            ' With no groupid in the query, the item group list is bound to
            ' ObjectDataSourceNewsGroupName0. With a groupid, the ID is first stored in
            ' HiddenFieldClick and the list is bound to ObjectDataSourceNewsGroupName instead. In
            ' both cases the item grid is rebound afterwards, and Tablex shows only when it has
            ' rows.
            If String.IsNullOrEmpty(Request.QueryString("groupid")) = True Then
                DropDownListNewsGroup.DataSource = ObjectDataSourceNewsGroupName0
                DropDownListNewsGroup.DataBind()
                GridViewNews.DataBind()
                Tablex.Visible = False
                If GridViewNews.Rows.Count <> 0 Then
                    Tablex.Visible = True
                End If
            Else
                HiddenFieldClick.Value = Request.QueryString("groupid")
                DropDownListNewsGroup.DataSource = ObjectDataSourceNewsGroupName
                DropDownListNewsGroup.DataBind()
                Call TreeView()
                GridViewNews.DataBind()
                Tablex.Visible = False
                If GridViewNews.Rows.Count <> 0 Then
                    Tablex.Visible = True
                End If
            End If
        End If
        If Page.IsPostBack = False Then
            ' A request arriving with attachtoid, as GridViewNews_RowCommand's redirect sends,
            ' selects the item whose attachments are managed.
            If String.IsNullOrEmpty(Request.QueryString("attachtoid")) = True Then
            Else
                ' NewsTitle reads HiddenFieldContentID, so the ID must be stored here before that
                ' call.
                HiddenFieldContentID.Value = Request.QueryString("attachtoid")
                Call NewsTitle()
                GridViewAttachments.DataBind()
                Table22.Visible = False
                If GridViewAttachments.Rows.Count > 0 Then
                    Table22.Visible = True
                End If
                Call TreeView()

            End If

        End If
        ' treeclick names a service to preselect in DropDownListServices. The current item is
        ' deselected first because a DropDownList throws when more than one item is selected. A
        ' value that no item has makes FindByValue return Nothing.
        If String.IsNullOrEmpty(Request.QueryString("treeclick")) = True Then

        Else
            DropDownListServices.SelectedItem.Selected = False
            DropDownListServices.Items.FindByValue((Request.QueryString("treeclick"))).Selected = True
        End If




        ' In the items view, Label1 shows a service title. It comes from the query's serviceid
        ' when given. Otherwise it is found in two steps: the selected group's category row gives
        ' its ContentServiceID, and that ID gives the service's title.
        If MultiViewContentGroup.ActiveViewIndex = 1 And Not String.IsNullOrEmpty(Request.QueryString("serviceid")) Then
            Dim b1 As New ContentBLL()
            Dim dat As Content.ContentServicesDataTable = b1.ContentServiceByContentServiceID(Request.QueryString("serviceid"))
            Dim drow As Content.ContentServicesRow = dat.Rows(0)
            Dim sti As String = drow.Title
            Label1.Text = sti
        ElseIf MultiViewContentGroup.ActiveViewIndex = 1 And Not String.IsNullOrEmpty(DropDownListNewsGroup.SelectedValue) Then
            Dim bl As New ContentBLL()
            Dim datas As Content.ContentCategoriesDataTable = bl.ContentCategoryByContentCategoryID(DropDownListNewsGroup.SelectedValue)
            Dim drowa As Content.ContentCategoriesRow = datas.Rows(0)
            Dim id As Long = drowa.ContentServiceID
            Dim dtable As Content.ContentServicesDataTable = bl.ContentServiceByContentServiceID(id)
            Dim drowi As Content.ContentServicesRow = dtable.Rows(0)
            Dim S As String = drowi.Title
            Label1.Text = S
        End If

    End Sub

    ''' <summary>
    ''' Saves the group form as HiddenFieldPageMode says. The three result labels are hidden first,
    ''' so only the label for this result is left showing.
    ''' </summary>
    Protected Sub ButtonRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRegister.Click
        LabelFaildGroup.Visible = False
        LabelGroupNameDublicate.Visible = False
        LabelSuccessGroup.Visible = False
        Dim groupid As Long
        ' The "(none)" entry added by ResetForm has value 0, so a group without a parent is saved
        ' with parent 0.
        If DropDownListGroupParentName.SelectedValue = 0 Then
            groupid = 0
        Else
            groupid = DropDownListGroupParentName.SelectedValue
        End If
        If HiddenFieldPageMode.Value = "Insert" Then
            Dim bll As ContentBLL = New ContentBLL()
            Dim result As Integer = bll.InsertNewContentCategory(DropDownListServices.SelectedValue, groupid, TextBoxGroupName.Text, If(TextBoxUrl.Text <> "", "http://" & TextBoxUrl.Text, Nothing), 0, RadioButtonListGroupStatus.SelectedValue, TextBoxGroupCustomOrder.Text, Session("UserID"))
            If result = 1 Then
                LabelSuccessGroup.Visible = True

            ElseIf result = -1 Then
                LabelFaildGroup.Visible = True
            ElseIf result = -2 Then
                LabelGroupNameDublicate.Visible = True
            ElseIf result = -1000 Then
                LabelFaildGroup.Visible = True
            End If
            Call ResetForm()

        ElseIf HiddenFieldPageMode.Value = "Update" Then
            Dim bll As ContentBLL = New ContentBLL()
            ' Unlike the insert branch, this passes the parent list's SelectedValue itself rather
            ' than the groupid computed above.
            Dim result2 As Integer = bll.UpdateContentCategory(HiddenFieldContentCategoryID.Value, DropDownListServices.SelectedValue, DropDownListGroupParentName.SelectedValue, TextBoxGroupName.Text, If(TextBoxUrl.Text <> "", "http://" & TextBoxUrl.Text, Nothing), 0, RadioButtonListGroupStatus.SelectedValue, TextBoxGroupCustomOrder.Text, Session("UserID"))
            If result2 = 1 Then
                LabelSuccessGroup.Visible = True
            ElseIf result2 = -1 Then
                LabelFaildGroup.Visible = True
            ElseIf result2 = -2 Then
                LabelGroupNameDublicate.Visible = True
            ElseIf result2 = -1000 Then
                LabelFaildGroup.Visible = True
            End If
            ' After an update, the button and mode go back to inserting, so the next save creates
            ' a new group.
            ButtonRegister.Text = "  ثبت  "
            HiddenFieldPageMode.Value = "Insert"
            Call ResetForm()
        End If
        ' Re-applies the search view's criteria rows and data source for the current search style.
        Call SetObjectDataSourceNewsSearch()
    End Sub
End Class
