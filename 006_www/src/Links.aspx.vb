' Administers links that are grouped under services and nested categories, with one view for
' editing categories and one for editing links. Every request rebuilds a TreeView of services and
' their category hierarchy; its node URLs carry Id (0 opens the category view, 1 opens the link
' view), Serviceid and CategoryId, which Page_Load reads to pick the MultiView view and preselect
' dropdowns. Each form has one submit button that either inserts or updates, depending on a hidden
' field: row commands set it to "Edit" and a successful update sets it back to "Insert". Integer
' codes returned by LinksBLL decide which message label is shown, and after any change the tree,
' the dropdowns and the grids are bound again.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Public Class Links
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Created with each page instance; every read and write on this page goes through this one
    ''' LinksBLL object.
    ''' </summary>
    Public LinkService As New LinksBLL

#Region "Function"

    'Lock icon by status
    Public Function ActivePassive(ByVal Status As Boolean) As String
        ' True gives the unlocked image path and False gives the locked one; both paths are
        ' relative, two folders up.
        If Status = True Then
            Return "..\..\Images\UnLock.jpg"
        Else : Return "..\..\Images\lock.jpg"
        End If
    End Function

    'Find Category Name
    Public Function GroupName(ByVal ParentId As Object)
        ' A DBNull parent means the category has no parent and returns the placeholder text; the
        ' same text is returned when the lookup finds no row. Otherwise the title of the first
        ' matching row is returned.
        If ParentId Is DBNull.Value Then
            Return "هیچکدام"
        Else
            Dim Group As LinksDAL.LinkCategoriesDataTable = LinkService.LinkCategoryByLinkCategoryID(ParentId)
            If Group.Count > 0 Then
                Dim SodGroup As LinksDAL.LinkCategoriesRow
                SodGroup = Group.Rows(0)
                Return SodGroup.Title
            Else
                Return "هیچکدام"
            End If
        End If
    End Function

    'Find Service Name
    Public Function ServiceName(ByVal ServiceId As Object)
        ' Expects the ID to match at least one row, because Rows(0) throws on an empty table; only
        ' the first row's name is used.
        Dim TableService As LinksDAL.LinkServicesDataTable = LinkService.LinkServiceByLinkServiceID(ServiceId)
        Dim SodService As LinksDAL.LinkServicesRow = TableService.Rows(0)
        Return SodService.ServiceName
    End Function

    'Active or Inactive word
    Public Function Activation(ByVal Status As Object) As String
        ' Status is typed Object, so these comparisons are late-bound; a value that cannot be
        ' compared with a Boolean throws, and the Catch then returns Nothing rather than the third
        ' word.
        Try
            If Status = True Then
                Return "فعال"
            ElseIf Status = False Then
                Return "غیرفعال"
            Else
                Return "نامشخص"
            End If
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#End Region

#Region "Main TreeView Control"

    ''' <summary>
    ''' Works in two modes, chosen by which argument is Nothing. With a ServiceID it adds that
    ''' service's top-level categories and recurses into each one by parent ID; with a ParentID it
    ''' adds that category's direct children and recurses again. For example, service 3 with
    ''' category 10 (parent 0) and category 11 (parent 10): 10 goes under the service node, the
    ''' recursion puts 11 under 10, and the call for 11 finds no children and stops.
    ''' </summary>
    Protected Sub buildchild(ByVal Parentnode As TreeNode, ByVal ParentID As Int64?, ByVal ServiceID As Int64?)
        If ParentID Is Nothing Then
            Dim data As LinksDAL.LinkCategoriesDataTable = LinkService.LinkCategoriesByServiceID(ServiceID)
            For Each sod As LinksDAL.LinkCategoriesRow In data.Rows
                ' In this lookup a category counts as top-level when its ParentID is 0.
                If sod.ParentID = 0 Then
                    Dim ChildNode As New TreeNode
                    ChildNode.Text = sod.Title
                    ' Id=1 in the node URL opens the link view, filtered to this category's
                    ' service and category.
                    ChildNode.NavigateUrl = "Links.aspx?Id=1&Serviceid=" & sod.LinkServiceID.ToString & "&CategoryId=" & sod.LinkCategoryID.ToString
                    Dim newnode As TreeNode = ChildNode
                    Parentnode.ChildNodes.Add(newnode)
                    buildchild(newnode, sod.LinkCategoryID, Nothing)
                End If
            Next
        End If
        ' The callers pass exactly one non-Nothing argument, so only one of the two blocks runs
        ' per call.
        If ServiceID Is Nothing Then
            Dim data As LinksDAL.LinkCategoriesDataTable = LinkService.LinkCategoriesByParentID(ParentID)
            For Each sod As LinksDAL.LinkCategoriesRow In data.Rows
                Dim ChildNode As New TreeNode
                ChildNode.Text = sod.Title
                ChildNode.NavigateUrl = "Links.aspx?Id=1&Serviceid=" & sod.LinkServiceID.ToString & "&CategoryId=" & sod.LinkCategoryID.ToString
                Dim newnode As TreeNode = ChildNode
                Parentnode.ChildNodes.Add(newnode)
                buildchild(newnode, sod.LinkCategoryID, Nothing)
            Next
        End If
    End Sub

    Protected Sub treeload()
        ' Runs on every request and again after each change; the tree keeps its nodes across
        ' postbacks, so without this Clear every rebuild would add a second copy.
        Tree.Nodes.Clear()

        'Creat Root Node ( Main Title - Triangle Icons is disabled )
        Dim main As New TreeNode
        Dim Tnode As TreeNode
        main.Text = "لیست پیوندها"
        ' The root is only a heading, so clicking it does nothing.
        main.SelectAction = TreeNodeSelectAction.None
        Tnode = main
        Tree.Nodes.Add(Tnode)

        'Creat Child Nodes (Title)
        Dim Parent As Int64?
        Dim Data As New LinksDAL.LinkServicesDataTable
        Data = LinkService.LinkServices()

        For Each Sod As LinksDAL.LinkServicesRow In Data
            Dim newTN As New TreeNode
            Dim TnodeNext As TreeNode
            newTN.Text = Sod.ServiceName
            ' id=0 opens the category view with this service preselected.
            newTN.NavigateUrl = "Links.aspx?id=0&Serviceid=" & Sod.LinkServiceID.ToString
            TnodeNext = newTN
            Tnode.ChildNodes.Add(TnodeNext)
            ' Parent is never assigned and stays Nothing, which puts buildchild in its service
            ' mode.
            buildchild(TnodeNext, Parent, Sod.LinkServiceID)
        Next
    End Sub

#End Region

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The tree is rebuilt before the view is chosen, including on postbacks.
        treeload()
        MultiView1.ActiveViewIndex = 0

        ' The query string value is a String compared with an Integer, so it is converted to a
        ' number; a missing Id converts to 0 and opens the category view.
        If Request.QueryString("Id") = 0 Then
            MultiView1.ActiveViewIndex = 0
            If Not Page.IsPostBack Then
                ' In VB a Nothing string equals an empty one, so both a missing and an empty
                ' ServiceId skip this block. Query string keys ignore case, so "ServiceId" also
                ' matches the "Serviceid" used in the tree URLs.
                If Not Request.QueryString("ServiceId") = Nothing Then
                    ListCatagoryName.Items.Clear()
                    Dim item As New ListItem
                    item.Text = "(هیچکدام)"
                    item.Value = 0
                    ListCatagoryName.Items.Add(item)

                    ListServiceName.DataBind()

                    ' FindByValue returns Nothing when no item matches, IndexOf then gives -1, and
                    ' setting SelectedIndex to -1 clears the selection.
                    Dim Selectedindex = ListServiceName.Items.FindByValue(Request.QueryString("Serviceid"))
                    Dim Index As Integer = ListServiceName.Items.IndexOf(Selectedindex)
                    ListServiceName.SelectedIndex = Index

                    ListCatagoryName.DataBind()
                    GridViewLinkCategories.DataBind()
                    ' The bulk-selection menu for categories is shown only when the grid has rows;
                    ' this check is repeated after every rebind of the grid.
                    If GridViewLinkCategories.Rows.Count > 0 Then
                        CategorySelectedMenu.Visible = True
                    Else
                        CategorySelectedMenu.Visible = False
                    End If
                End If
            End If

            'DropDown Service List
            If Not Page.IsPostBack Then
                ' On a first request this block runs after the one above. It binds the service
                ' list again and rebuilds the parent dropdown with DropDown, for whichever service
                ' is selected.
                ListServiceName.DataBind()
                Dim LinkId As Int64 = ListServiceName.SelectedValue
                Call DropDown()
                If GridViewLinkCategories.Rows.Count > 0 Then
                    CategorySelectedMenu.Visible = True
                Else : CategorySelectedMenu.Visible = False
                End If
            End If
        End If

        If Request.QueryString("Id") = 1 Then
            MultiView1.ActiveViewIndex = 1
            If Not Page.IsPostBack Then
                DropDownListUrlServiceName.DataBind()
                DropDownListUrlGroup.DataBind()
                LinksGrodView.DataBind()
                If LinksGrodView.Rows.Count > 0 Then
                    LinkSelectedMenu.Visible = True
                Else : LinkSelectedMenu.Visible = False
                End If
            End If

            ' Unlike the binding above, this block also runs on postbacks. On every request it
            ' reselects the service from the query string and disables the dropdown, so the link
            ' view stays tied to the service of the tree node that opened it.
            If Request.QueryString("ServiceId") <> Nothing Then
                Dim ServiceId As String = Request.QueryString("ServiceId")
                Dim Selectedindex = DropDownListUrlServiceName.Items.FindByValue(Request.QueryString("ServiceId"))
                Dim Index As Integer = DropDownListUrlServiceName.Items.IndexOf(Selectedindex)
                DropDownListUrlServiceName.SelectedIndex = Index
                DropDownListUrlServiceName.Enabled = False

                If Not Page.IsPostBack Then

                    ' The group list is emptied and bound again so that it is rebuilt after the
                    ' service selection made above.
                    DropDownListUrlGroup.Items.Clear()
                    DropDownListUrlGroup.DataBind()

                    ' Preselects the category named in CategoryId; an unknown ID gives index -1
                    ' and clears the selection.
                    Dim CategorySelectedindex = DropDownListUrlGroup.Items.FindByValue(Request.QueryString("CategoryId"))
                    Dim CategoryIndex As Integer = DropDownListUrlGroup.Items.IndexOf(CategorySelectedindex)
                    DropDownListUrlGroup.SelectedIndex = CategoryIndex

                    LinksGrodView.DataBind()
                    If LinksGrodView.Rows.Count > 0 Then
                        LinkSelectedMenu.Visible = True
                    Else : LinkSelectedMenu.Visible = False
                    End If
                End If
            End If
        End If
    End Sub

#Region "Category Management"

    'Category Name List
    Private Sub ListServiceName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListServiceName.SelectedIndexChanged
        ' A different service has different categories, so the parent dropdown and the category
        ' grid are both rebuilt.
        Call DropDown()
        GridViewLinkCategories.DataBind()
        If GridViewLinkCategories.Rows.Count > 0 Then
            CategorySelectedMenu.Visible = True
        Else : CategorySelectedMenu.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' CommandArgument holds the category ID in every command handled here.
    ''' </summary>
    Protected Sub GridViewLinkCategories_RowCommand(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.GridViewCommandEventArgs) Handles GridViewLinkCategories.RowCommand
        If e.CommandName = "LoadLinkCategories" Then
            Dim DataTable As LinksDAL.LinkCategoriesDataTable = LinkService.LinkCategoryByLinkCategoryID(e.CommandArgument)
            Dim Table As LinksDAL.LinkCategoriesRow = DataTable.Rows(0)
            TxtGroupName.Text = Table.Title
            HiddenFieldTitle.Value = Table.Title
            ListServiceName.SelectedValue = Table.LinkServiceID

            ' Has to run before the parent is selected below, because it clears and refills the
            ' parent list; a selection made earlier would be lost, and a value missing from the
            ' list cannot be selected.
            Call ListItemEdit(Table.LinkCategoryID, Table.LinkServiceID)

            If String.IsNullOrEmpty(Table.ParentID) Then
                ListCatagoryName.SelectedValue = 0
            Else : ListCatagoryName.SelectedValue = Table.ParentID
            End If
            TxtCategoryCustomOrder.Text = CInt(Table.CustomOrder)

            ' Status is compared as the string "True" or "False"; the radio button value 1 means
            ' active and 0 means inactive.
            If Table.Status = "True" Then
                RadioButtonListLinkCategory.SelectedValue = 1
            ElseIf Table.Status = "False" Then
                RadioButtonListLinkCategory.SelectedValue = 0
            End If

            Editor1.Content = If(String.IsNullOrEmpty(Table.Description), "", Table.Description)
            ' Keeps the category ID for BtnAction_Click, and switches that button to update mode.
            ' The service list is disabled so the category's service cannot change while it is
            ' being edited.
            HiddenFieldCategoryID.Value = e.CommandArgument
            HiddenFieldOperator.Value = "Edit"
            BtnAction.Text = "به روز رسانی"
            ListServiceName.Enabled = False

        ElseIf e.CommandName = "DeleteLinkCategories" Then
            Dim Category As Int32 = LinkService.DeletelinkCategoryByLinkCategoryID(e.CommandArgument)
            ' Code 1 means the category was deleted; -1, -2 and -1000 show the failure label, and
            ' any other code shows no label. In all cases the tree and the parent dropdown are
            ' rebuilt afterwards.
            Select Case Category
                Case 1
                    ListCatagoryName.DataBind()
                    LabelSuccessLinkCategory.Visible = True
                    GridViewLinkCategories.DataBind()
                    If GridViewLinkCategories.Rows.Count > 0 Then
                        CategorySelectedMenu.Visible = True
                    Else : CategorySelectedMenu.Visible = False
                    End If
                Case -1, -2, -1000
                    LabelFailedLinkCategory.Visible = True
            End Select
            Call treeload()
            Call DropDown()

        ElseIf e.CommandName = "ChangeStatus" Then
            Dim LinkTable As LinksDAL.LinkCategoriesDataTable = LinkService.LinkCategoryByLinkCategoryID(e.CommandArgument)
            Dim LinkRow As LinksDAL.LinkCategoriesRow = LinkTable.Rows(0)
            ' Flips the status: a row stored as False gives 1, which becomes True, and a row
            ' stored as True gives 0, which becomes False.
            Dim CategoryStatus As Boolean = If(LinkRow.Status = False, 1, 0)
            Dim Changestatus = LinkService.UpdateLinkCategoryStatus(CategoryStatus, e.CommandArgument)
            If Changestatus = 1 Then
                LabelSuccessLinkCategory.Visible = True
                GridViewLinkCategories.DataBind()
            Else
                LabelFailedLinkCategory.Visible = True
            End If
        End If
    End Sub

    'Dropdown Edit Category
    Sub ListItemEdit(ByVal CategoryID As Int64, ByVal ServiceID As Int64)
        ' Fills the parent choices for editing category CategoryID inside service ServiceID: the
        ' placeholder with value 0 first, then the service's other categories. For example, with 5
        ' (parent 0), 6 (parent 5), 7 (parent 6) and 8 (parent 0), editing 5 offers only the
        ' placeholder and 8.
        ListCatagoryName.Items.Clear()
        Dim Data As LinksDAL.LinkCategoriesDataTable = LinkService.LinkCategoriesByServiceID(ServiceID)
        Dim Item As New ListItem
        Item.Text = "(هیچکدام)"
        Item.Value = 0
        ListCatagoryName.Items.Add(Item)

        Dim I As Integer = 0
        Do While I < Data.Rows.Count
            Dim sod As LinksDAL.LinkCategoriesRow = Data.Rows(I)

            ' A category cannot be offered as its own parent or as the parent of any of its
            ' descendants.
            If Not IsUnderCategory(Data, sod, CategoryID) And sod.LinkCategoryID <> CategoryID Then
                Dim Item2 As New ListItem
                Item2.Value = sod.LinkCategoryID
                Item2.Text = sod.Title
                ListCatagoryName.Items.Add(Item2)
            End If
            I += 1
        Loop
    End Sub

    ''' <summary>
    ''' Walks up sod's parents within Data, in no more steps than Data has rows, so a cycle already stored ends too.
    ''' </summary>
    Private Function IsUnderCategory(ByVal Data As LinksDAL.LinkCategoriesDataTable, ByVal sod As LinksDAL.LinkCategoriesRow, ByVal CategoryID As Int64) As Boolean
        Dim Row As LinksDAL.LinkCategoriesRow = sod
        For Steps As Integer = 0 To Data.Count
            ' A category's own parent is checked before any step is taken, so direct children
            ' match at once. For 7 in the example above, the parent 6 is not a match, the walk
            ' moves to row 6, and 6's parent 5 matches.
            If Row.ParentID = CategoryID Then Return True
            ' Moves to the parent row among this service's categories. A parent of 0, or one not
            ' in Data, gives Nothing and ends the walk with False, as it does for 8.
            Row = Data.FirstOrDefault(Function(r) r.LinkCategoryID = Row.ParentID)
            If Row Is Nothing Then Return False
        Next
        Return False
    End Function

    ''' <summary>
    ''' Expects a matching row; only the title of the first row is returned.
    ''' </summary>
    Public Function LinksGroupName(ByVal CategoryID As Int64)
        'Find Category Name
        Dim Data As LinksDAL.LinkCategoriesDataTable = LinkService.LinkCategoryByLinkCategoryID(CategoryID)
        Dim Table As LinksDAL.LinkCategoriesRow = Data.Rows(0)
        Return Table.Title
    End Function

#End Region

#Region "Link Url Function"

    Protected Sub BtnOperation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnOperation.Click
        ' The hidden field holds "Insert" or "Edit", which LinksGrodView_RowCommand and a
        ' successful update switch between.
        If HiddenFieldoperation.Value = "Insert" Then
            ' All three labels are hidden first, so only the outcome of this attempt is shown.
            LabelLinkTitleDublicate.Visible = False
            LabelUrlFaild.Visible = False
            LabelUrlSuccess.Visible = False

            Dim bytes() As Byte
            ReDim bytes(FileUploadurlThumImage.PostedFile.InputStream.Length)
            ' When no file is posted, Nothing is passed as the image; the content type is still
            ' taken from PostedFile.
            If FileUploadurlThumImage.HasFile Then
                bytes = FileUploadurlThumImage.FileBytes
            Else
                bytes = Nothing
            End If
            Dim ins As Integer = LinkService.AddNewLink(DropDownListUrlGroup.SelectedValue, TextBoxLinkTitle.Text, EditorAttachmentDetailx.Text, "http://" & TextBoxURL.Text, Session("UserID"), TextBoxURLCustomOrder.Text, RadioButtonListUrlActivate.SelectedValue, bytes, FileUploadurlThumImage.PostedFile.ContentType)
            Select Case ins
                Case 1
                    LabelUrlSuccess.Visible = True
                Case -1, -1000
                    LabelUrlFaild.Visible = True
                Case -2
                    LabelLinkTitleDublicate.Visible = True
            End Select
            LinksGrodView.DataBind()
            If LinksGrodView.Rows.Count > 0 Then
                LinkSelectedMenu.Visible = True
            Else
                LinkSelectedMenu.Visible = False
            End If
            ' The form is cleared whatever the outcome, and the order resets to 0.
            TextBoxLinkTitle.Text = ""
            EditorAttachmentDetailx.Text = ""
            TextBoxURL.Text = ""

            TextBoxURLCustomOrder.Text = 0
            Call treeload()
        ElseIf HiddenFieldoperation.Value = "Edit" Then
            LabelUrlSuccess.Visible = False
            LabelUrlFaild.Visible = False
            LabelLinkTitleDublicate.Visible = False

            ' The link's fields are saved before the thumbnail, and the thumbnail is replaced only
            ' when a new file is posted. If the fields save but the image fails, the fields stay
            ' saved.
            Dim Edit As Int32 = LinkService.UpdateLinkByLinkID(HiddenLinkID.Value, DropDownListUrlGroup.SelectedValue, TextBoxLinkTitle.Text, EditorAttachmentDetailx.Text, "http://" & TextBoxURL.Text, Session("UserID"), TextBoxURLCustomOrder.Text, RadioButtonListUrlActivate.SelectedValue)
            ' Starts as 1, so an edit without a new image counts as a successful image step.
            Dim Edit2 As Int32 = 1
            If FileUploadurlThumImage.HasFile Then
                Edit2 = LinkService.UpdateLinkThumbImage(FileUploadurlThumImage.FileBytes, FileUploadurlThumImage.PostedFile.ContentType, HiddenLinkID.Value)
            End If
            Select Case Edit
                Case 1
                    ' Only when both steps return 1 is the form cleared and put back into insert
                    ' mode; any failure leaves it in edit mode with the same link ID, so the user
                    ' can try again.
                    Select Case Edit2
                        Case 1
                            LabelUrlSuccess.Visible = True
                            TextBoxLinkTitle.Text = ""
                            EditorAttachmentDetailx.Text = ""
                            TextBoxURL.Text = ""
                            TextBoxURLCustomOrder.Text = 0
                            LinksGrodView.DataBind()
                            HiddenFieldoperation.Value = "Insert"
                            BtnOperation.Text = "  ثبت  "
                        Case -1, -1000
                            LabelUrlFaild.Visible = True
                    End Select
                Case -2
                    LabelLinkTitleDublicate.Visible = True
                Case -1, -1000
                    LabelUrlFaild.Visible = True
            End Select
            Call treeload()
        End If
    End Sub

    Protected Sub DropDownListUrlServiceName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropDownListUrlServiceName.SelectedIndexChanged
        ' The items are cleared before binding so the groups of the newly chosen service replace
        ' the old ones, and the link grid then follows the new selection.
        DropDownListUrlGroup.Items.Clear()
        DropDownListUrlGroup.DataBind()
        LinksGrodView.DataBind()
        If LinksGrodView.Rows.Count > 0 Then
            LinkSelectedMenu.Visible = True
        Else : LinkSelectedMenu.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' CommandArgument holds the link ID. These command names are compared with case, so
    ''' "Changestatus" here has to match its spelling in the grid's markup exactly, unlike
    ''' "ChangeStatus" in the category grid.
    ''' </summary>
    Protected Sub LinksGrodView_RowCommand(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.GridViewCommandEventArgs) Handles LinksGrodView.RowCommand
        If e.CommandName = "EditLink" Then
            Dim DataTable As LinksDAL.LinksDataTable = LinkService.LinksByLinkID(e.CommandArgument)
            Dim Table As LinksDAL.LinksRow = DataTable.Rows(0)
            TextBoxLinkTitle.Text = Table.Title
            HiddenFieldLinkTitle.Value = Table.Title
            TextBoxURL.Text = Table.URL.Replace("http://", "")
            TextBoxURLCustomOrder.Text = Table.CustomOrder.ToString
            DropDownListUrlServiceName.Enabled = False

            ' The link's category must already be one of the bound items, or setting SelectedValue
            ' throws.
            DropDownListUrlGroup.SelectedValue = Table.LinkCategoryID

            EditorAttachmentDetailx.Text = If(String.IsNullOrEmpty(Table.Description), "", Table.Description)

            If Table.Status = "True" Then
                RadioButtonListUrlActivate.SelectedValue = 1
            ElseIf Table.Status = "False" Then
                RadioButtonListUrlActivate.SelectedValue = 0
            End If

            ' Keeps the link ID for BtnOperation_Click; that button's update branch also uses it
            ' for the thumbnail.
            HiddenLinkID.Value = e.CommandArgument

            HiddenFieldoperation.Value = "Edit"
            BtnOperation.Text = "به روز رسانی"

        ElseIf e.CommandName = "DeleteLink" Then
            Dim DeleteLink As Int32 = LinkService.DeleteLinkByLinkID(e.CommandArgument)
            ' Code 1 rebinds the grid; -1 and -1000 show failure, and other codes show no label.
            ' The tree is rebuilt in every case.
            Select Case DeleteLink
                Case 1
                    LabelUrlSuccess.Visible = True
                    LinksGrodView.DataBind()

                    If LinksGrodView.Rows.Count > 0 Then
                        LinkSelectedMenu.Visible = True
                    Else : LinkSelectedMenu.Visible = False
                    End If
                Case -1, -1000
                    LabelUrlFaild.Visible = True
            End Select
            Call treeload()

        ElseIf e.CommandName = "Changestatus" Then
            Dim LinkTable As LinksDAL.LinksDataTable = LinkService.LinksByLinkID(e.CommandArgument)
            Dim LinkRow As LinksDAL.LinksRow = LinkTable.Rows(0)
            ' Same flip as for categories: a link stored as False becomes True, and a link stored
            ' as True becomes False.
            Dim LinkStatus As Boolean = If(LinkRow.Status = False, 1, 0)
            Dim Changestatus = LinkService.UpdateLinkStatus(LinkStatus, e.CommandArgument)
            If Changestatus = 1 Then
                LabelUrlSuccess.Visible = True
                LinksGrodView.DataBind()
            Else : LabelUrlFaild.Visible = True
            End If
        End If
    End Sub

#End Region

#Region "Control"

    'Add or Edit Category Operation
    Protected Sub BtnAction_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAction.Click
        Dim service As Nullable(Of Int64)
        ' Index 0 is the placeholder item, so it becomes a Nothing parent, which means top-level;
        ' any other item's value is parsed as the parent ID.
        If ListCatagoryName.SelectedIndex = 0 Then
            service = Nothing
        Else : service = Convert.ToInt64(ListCatagoryName.SelectedValue)
        End If
        If HiddenFieldOperator.Value = "Insert" Then
            LabelDublicateCategoryName.Visible = False
            LabelSuccessLinkCategory.Visible = False
            LabelFailedLinkCategory.Visible = False

            ' Convert.ToInt16 throws for order text that is not numeric or lies outside -32768 to
            ' 32767. Code 1 means success, -1 and -1000 mean failure, and -2 means the name is a
            ' duplicate.
            Dim Ins As Integer = LinkService.AddNewLinkCategory(service, ListServiceName.SelectedValue, TxtGroupName.Text, Editor1.Content, Session("UserID"), Convert.ToInt16(TxtCategoryCustomOrder.Text), RadioButtonListLinkCategory.SelectedValue)
            Select Case Ins
                Case 1
                    LabelSuccessLinkCategory.Visible = True
                Case -1, -1000
                    LabelFailedLinkCategory.Visible = True
                Case -2
                    LabelDublicateCategoryName.Visible = True
            End Select

            ' After an insert the form is cleared whatever the code was.
            TxtGroupName.Text = ""
            Editor1.Content = ""
            TxtCategoryCustomOrder.Text = 0
            GridViewLinkCategories.DataBind()

            If GridViewLinkCategories.Rows.Count > 0 Then
                CategorySelectedMenu.Visible = True
            Else : CategorySelectedMenu.Visible = False
            End If

            ListCatagoryName.DataBind()

            Call treeload()
            ' DropDown runs after ListCatagoryName.DataBind, so its cleared and rebuilt items are
            ' the ones that remain.
            Call DropDown()
            GridViewLinkCategories.DataBind()

        ElseIf HiddenFieldOperator.Value = "Edit" Then
            LabelDublicateCategoryName.Visible = False
            LabelSuccessLinkCategory.Visible = False
            LabelFailedLinkCategory.Visible = False

            ' Updates the category whose ID was stored by the LoadLinkCategories command.
            Dim Edit As Integer = LinkService.UpdateLinkCategoryByLinkCategoryID(service, ListServiceName.SelectedValue, TxtGroupName.Text, Editor1.Content, Session("UserID"), Convert.ToInt16(TxtCategoryCustomOrder.Text), RadioButtonListLinkCategory.SelectedValue, HiddenFieldCategoryID.Value)
            Select Case Edit
                ' Only success leaves edit mode: it clears the form, enables the service list
                ' again, and sets the button and the hidden field back to insert. On failure the
                ' form stays filled so the user can retry.
                Case 1
                    LabelSuccessLinkCategory.Visible = True
                    TxtCategoryCustomOrder.Text = 0
                    TxtGroupName.Text = ""
                    Editor1.Content = ""
                    TxtGroupName.Focus()
                    ListServiceName.Enabled = True
                    ListCatagoryName.DataBind()
                    BtnAction.Text = "  ثبت  "
                    HiddenFieldOperator.Value = "Insert"
                    Call treeload()
                    Call DropDown()
                    GridViewLinkCategories.DataBind()
                Case -1, -1000
                    LabelFailedLinkCategory.Visible = True
                Case -2
                    LabelDublicateCategoryName.Visible = True
            End Select
        End If
    End Sub

    'Cancel Button Category
    Protected Sub BtnCancelCategory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancelCategory.Click
        ' Leaves the page without saving anything; whatever was typed in the form is discarded.
        Response.Redirect("~/CPanel/Default.aspx")
    End Sub

    'DropDownList
    Sub DropDown()
        ListCatagoryName.Items.Clear()
        ' Needs a selected service, because an empty SelectedValue cannot be converted to Int64.
        Dim ServiceID As Int64 = ListServiceName.SelectedValue
        Dim Data As LinksDAL.LinkCategoriesDataTable
        Data = LinkService.LinkCategoriesByServiceID(ServiceID)
        Dim i As Integer = 0
        Dim Item1 As New ListItem
        Item1.Text = "(هیچکدام)"
        Item1.Value = 0
        ListCatagoryName.Items.Add(Item1)
        Do While i < Data.Rows.Count
            Dim Item As New ListItem
            Dim Row As LinksDAL.LinkCategoriesRow = Data.Rows(i)
            Item.Text = Row.Title
            Item.Value = Row.LinkCategoryID
            ListCatagoryName.Items.Add(Item)
            i += 1
        Loop
    End Sub

    'Cancel Button Link
    Protected Sub BtnCancelLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancelLink.Click
        Response.Redirect("~/CPanel/Default.aspx")
    End Sub

    'Changed Url Dropdown list
    Protected Sub DropDownListUrlGroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropDownListUrlGroup.SelectedIndexChanged
        ' Rebinds the link grid, which follows the chosen group, and shows the bulk menu only when
        ' there are rows.
        LinksGrodView.DataBind()
        If LinksGrodView.Rows.Count > 0 Then
            LinkSelectedMenu.Visible = True
        Else : LinkSelectedMenu.Visible = False
        End If
    End Sub

    'Select all
    Protected Sub LinkButtonSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonSelectAll.Click
        Dim a As Integer = 0
        ' GridView.Rows holds only the rows on the current page, so only the checkboxes that are
        ' shown get ticked. Each row's template has to contain a ChLinkSelected checkbox.
        Do While a <= LinksGrodView.Rows.Count - 1
            Dim CheckAll As CheckBox = CType(LinksGrodView.Rows(a).FindControl("ChLinkSelected"), CheckBox)
            CheckAll.Checked = True
            a = a + 1
        Loop
    End Sub

    'DeSelect all 
    Protected Sub LinkButtonDeselectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonDeselectAll.Click
        Dim a As Integer = 0
        Do While a <= LinksGrodView.Rows.Count - 1
            Dim CheckAll As CheckBox = CType(LinksGrodView.Rows(a).FindControl("ChLinkSelected"), CheckBox)
            CheckAll.Checked = False
            a = a + 1
        Loop
    End Sub

    'Delete Selected 
    Protected Sub LinkButtonDeleteSelected_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonDeleteSelected.Click
        LabelUrlFaild.Visible = False
        LabelUrlSuccess.Visible = False
        Dim a As Integer = 0
        Dim Selected, Delete As Integer
        ' Counts the ticked rows and the successful deletes. For example, with 3 rows ticked and 2
        ' returning 1, Selected is 3 and Delete is 2, so the failure label shows.
        Do While a <= LinksGrodView.Rows.Count - 1
            Dim Chkbox As CheckBox = CType(LinksGrodView.Rows(a).FindControl("ChLinkSelected"), CheckBox)
            If Chkbox.Checked Then
                Selected = Selected + 1
                ' Reads the hidden ID inside this row's template, not the page-level HiddenLinkID
                ' used for editing.
                Dim HFLinkID As HiddenField = CType(LinksGrodView.Rows(a).FindControl("HiddenLinkID"), HiddenField)
                Dim HDL As Int32 = LinkService.DeleteLinkByLinkID(HFLinkID.Value)
                ' Codes 0 and -1000 show failure at once; any other code that is not 1 is caught
                ' only by the count check below.
                If HDL = 0 Then
                    LabelUrlFaild.Visible = True
                ElseIf HDL = 1 Then
                    Delete = Delete + 1
                ElseIf HDL = -1000 Then
                    LabelUrlFaild.Visible = True
                End If
            End If
            a = a + 1
        Loop
        If Selected <> Delete Then
            LabelUrlFaild.Visible = True
        ElseIf Selected = Delete And Not Selected = 0 Then
            LabelUrlSuccess.Visible = True
        End If
        Call treeload()
        LinksGrodView.DataBind()
        If LinksGrodView.Rows.Count > 0 Then
            LinkSelectedMenu.Visible = True
        Else : LinkSelectedMenu.Visible = False
        End If
    End Sub

    Protected Sub LinkButtonAllSelected_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonAllSelected.Click
        Dim A As Integer = 0
        ' Works like the link selection: only the category rows on the current page, each of which
        ' must contain a ChCategorySelected checkbox.
        Dim a1 As Integer = GridViewLinkCategories.Rows.Count - 1
        Do While A <= a1
            Dim CheckAll As CheckBox = CType(GridViewLinkCategories.Rows(A).FindControl("ChCategorySelected"), CheckBox)
            CheckAll.Checked = True
            A = A + 1
        Loop
    End Sub

    Protected Sub LinkButtonNoneSelected_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonNoneSelected.Click
        Dim A As Integer = 0
        Dim a1 As Integer = GridViewLinkCategories.Rows.Count - 1
        Do While A <= a1
            Dim CheckAll As CheckBox = CType(GridViewLinkCategories.Rows(A).FindControl("ChCategorySelected"), CheckBox)
            CheckAll.Checked = False
            A = A + 1
        Loop
    End Sub

    ''' <summary>
    ''' Unlike the single-row delete, a code of -2 counts as done here along with 1. So 2 rows
    ''' ticked that return 1 and -2 show success, while a -1 leaves the counts unequal and shows
    ''' failure.
    ''' </summary>
    Protected Sub LinkButtonDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkButtonDelete.Click
        LabelSuccessLinkCategory.Visible = False
        LabelFailedLinkCategory.Visible = False
        Dim Selected, Action, OperationID As Integer
        Dim C As Integer = 0
        Do While C <= GridViewLinkCategories.Rows.Count - 1
            Dim CheckAll As CheckBox = CType(GridViewLinkCategories.Rows(C).FindControl("ChCategorySelected"), CheckBox)
            If CheckAll.Checked = True Then
                Selected += 1
                Dim HF As HiddenField = CType(GridViewLinkCategories.Rows(C).FindControl("HiddenFieldCategoryID"), HiddenField)
                OperationID = LinkService.DeletelinkCategoryByLinkCategoryID(HF.Value)
                If OperationID = 1 Or OperationID = -2 Then
                    Action += 1
                ElseIf OperationID = -1000 Then
                    LabelFailedLinkCategory.Visible = True
                End If
            End If
            C += 1
        Loop
        If Selected <> Action Then
            LabelFailedLinkCategory.Visible = True
        ElseIf Selected = Action And Not Selected = 0 Then
            LabelSuccessLinkCategory.Visible = True
        End If
        ' Afterwards the tree, the parent dropdown and the category grid are rebuilt, whether or
        ' not any row was deleted.
        Call treeload()
        ListCatagoryName.DataBind()
        Call DropDown()
        GridViewLinkCategories.DataBind()
        If GridViewLinkCategories.Rows.Count > 0 Then
            CategorySelectedMenu.Visible = True
        Else : CategorySelectedMenu.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' For example, an ID of 42 gives "../Picture.aspx?linkid=42", the root's Picture.aspx seen from CPanel/.
    ''' </summary>
    Public Function CreateURL(ByVal ID As Int64) As String
        'Create Link URL
        Return "../Picture.aspx?linkid=" + ID.ToString
    End Function

#End Region

End Class
