Imports Microsoft


Partial Public Class Projects
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Returns the URL of the first row the lookup gives for this category ID, or Nothing when that
    ''' URL is empty. The function declares no return type, so callers receive an Object. Rows(0) is
    ''' read without a count check, so the lookup must return at least one row.
    ''' </summary>
    Public Function UrlLink(ByVal ContentCategoryID As Long)
        Dim ContentBLL As New ContentBLL
        Dim ContentCategoriesDataTable As Content.ContentCategoriesDataTable = ContentBLL.ContentCategoryByContentCategoryID(ContentCategoryID)

        Dim ContentCategoryRow As Content.ContentCategoriesRow = ContentCategoriesDataTable.Rows(0)

        Dim UrlTitle As String = ContentCategoryRow.URL
        If UrlTitle <> "" Then
            Return ContentCategoryRow.URL
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' A DBNull parent ID returns a fixed label without calling the business layer. Any other value
    ''' is passed to the category lookup, and the title of the first returned row is used.
    ''' </summary>
    Public Function ParentName(ByVal ContentCategoryID As Object) As String
        If ContentCategoryID Is DBNull.Value Then
            Return "هیچکدام"
        Else
            Dim ContentBLL As New ContentBLL
            Dim ContentCategoriesDataTable As Content.ContentCategoriesDataTable = ContentBLL.ContentCategoryByContentCategoryID(ContentCategoryID)

            Dim ContentCategoriesRow As Content.ContentCategoriesRow = ContentCategoriesDataTable.Rows(0)

            Return ContentCategoriesRow.Title
        End If
    End Function
    ''' <summary>
    ''' Looks up the service by ID and returns the title of the first returned row, so the ID must
    ''' match at least one service.
    ''' </summary>
    Public Function ServiceName(ByVal ContentServiceID As Object) As String
        Dim ContentBLL As New ContentBLL
        Dim ContentServicesDataTable As Content.ContentServicesDataTable = ContentBLL.ContentServiceByContentServiceID(ContentServiceID)

        Dim ContentServicesRow As Content.ContentServicesRow = ContentServicesDataTable.Rows(0)

        Return ContentServicesRow.Title
    End Function
    ''' <summary>
    ''' Picks one of two image paths from the content row's Archived flag: ProjectDone.png when the
    ''' flag is True, Project-32.png otherwise.
    ''' </summary>
    Public Function IsArchive(ByVal ContentID As Long) As String
        Dim ContentBLL As New ContentBLL
        Dim ContentsDataTable As Content.ContentsDataTable = ContentBLL.ContentsByContentID(ContentID)

        Dim ContentsRow As Content.ContentsRow = ContentsDataTable.Rows(0)

        If ContentsRow.Archived = True Then
            Return "~/CPanel/Images/ProjectDone.png"
        Else
            Return "~/CPanel/Images/Project-32.png"

        End If

    End Function
    ''' <summary>
    ''' Maps the status flag to an image path: True gives the unlock image and False gives the lock
    ''' image.
    ''' </summary>
    Public Function CategoryStatus(ByVal Stutus As Boolean) As String
        If Stutus = True Then
            Return "~/CPanel/Images/Unlock.jpg"
        ElseIf Stutus = False Then
            Return "~/CPanel/Images/Lock.jpg"
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Clears the group inputs and rebuilds the parent dropdown so its list holds the value-0
    ''' placeholder item before it binds. ButtonRegister_Click reads that 0 as "no parent". The
    ''' custom-order boxes are reset to 0.
    ''' </summary>
    Public Sub ResetForm()
        TextBoxGroupName.Text = ""
        TextBoxGroupCustomOrder.Text = 0
        TextBoxGroupName.Focus()
        DropDownListGroupParentName.Items.Clear()
        Dim ddi As New Web.UI.WebControls.ListItem()
        ddi.Text = "(هیچکدام)"
        ddi.Value = 0
        DropDownListGroupParentName.Items.Add(ddi)
        DropDownListGroupParentName.DataBind()
        GridViewContentsGroup.DataBind()
        TextBoxGroupCustomOrder.Text = 0
        RadioButtonListAttachmentStatus.SelectedIndex = 0
        TextBoxAttachmentCustomOrder.Text = 0
        TextBoxNewsCustomOrder.Text = 0
        TextBoxUrl.Text = ""
        TreeView()
        ' Rows.Count is read after the DataBind of GridViewContentsGroup above, so the group table
        ' is shown only when that rebind produced rows.
        If GridViewContentsGroup.Rows.Count = 0 Then
            GroupNameTable.Visible = False
        End If
        If GridViewContentsGroup.Rows.Count <> 0 Then
            GroupNameTable.Visible = True
        End If
        RadioButtonListGroupStatus.SelectedIndex = 0


    End Sub
    ''' <summary>
    ''' The query-string "id" does two jobs: it picks the helper run below, and it also becomes the
    ''' MultiView's active view index.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim ContentBLL As New ContentBLL
        ' If the business layer counts exactly one service for the ownersignature value, a service
        ' is inserted with fixed title and signature values and the current session user.
        If (ContentBLL.CountContentServicesByOwnerSignature(Request.QueryString("ownersignature")) = 1) Then
            ContentBLL.InsertNewService("سرویس پروژه های فارسی", "projects", True, 0, Session("UserID"))
        End If
        ' A missing "id" converts to 0, so the helpers below are skipped and view 0 is shown. A
        ' non-numeric value makes CInt throw.
        Dim Mode As Integer = CInt(Request.QueryString("id"))

        If Mode = 4 Then
            SellectAllButtons()
        ElseIf Mode = 5 Then
            SearchSellectAll()
        ElseIf Mode = 1 Then
            NewsSellectTable()
        ElseIf Mode = 2 Then
            AttachTable()

        End If
        ' Defaults and the service list and tree are filled only on the first request, so values
        ' the user posted back are not overwritten.
        If Me.Page.IsPostBack = False Then
            TextBoxGroupCustomOrder.Text = 0
            TextBoxAttachmentCustomOrder.Text = 0
            TextBoxNewsCustomOrder.Text = 0
            DropDownListService()
            TreeView()
        End If
        If Request.QueryString("id") = 0 Then
            If GridViewContentsGroup.Rows.Count = 0 Then
                GroupNameTable.Visible = False
            End If
            If GridViewContentsGroup.Rows.Count <> 0 Then
                GroupNameTable.Visible = True
            End If
        End If


        ' The same "id" value is parsed again here. For example, id=2 runs AttachTable above and
        ' activates view index 2.
        Dim Index As Integer = CInt(Request.QueryString("id"))
        Me.MultiViewContentGroup.ActiveViewIndex = Index

        If Page.IsPostBack = False Then
            ' Without a groupid, the news dropdown binds to ObjectDataSourceNewsGroupName0. With a
            ' groupid, the ID is first kept in HiddenFieldClick and the dropdown binds to
            ' ObjectDataSourceNewsGroupName. In both cases Tablex appears only if GridViewNews has
            ' rows after binding.
            If String.IsNullOrEmpty(Request.QueryString("groupid")) Then
                DropDownListNewsGroup.DataSource = ObjectDataSourceNewsGroupName0
                DropDownListNewsGroup.DataBind()
                GridViewNews.DataBind()
                Tablex.Visible = False
                If GridViewNews.Rows.Count > 0 Then
                    Tablex.Visible = True
                End If
            Else
                Me.HiddenFieldClick.Value = Request.QueryString("groupid")
                DropDownListNewsGroup.DataSource = ObjectDataSourceNewsGroupName
                DropDownListNewsGroup.DataBind()
                GridViewNews.DataBind()
                Tablex.Visible = False
                If GridViewNews.Rows.Count > 0 Then
                    Tablex.Visible = True
                End If
                TreeView()
            End If
        End If
        If Page.IsPostBack = False Then
            If String.IsNullOrEmpty(Request.QueryString("attachtoid")) Then

            Else
                ' The attachtoid value is stored before NewsTitle and the attachments grid bind
                ' run. Table22 is then shown only when that grid has rows.
                Me.HiddenFieldContentID.Value = Request.QueryString("attachtoid")
                NewsTitle()
                Me.GridViewAttachments.DataBind()
                Table22.Visible = False
                If GridViewAttachments.Rows.Count > 0 Then
                    Table22.Visible = True
                End If
                TreeView()
            End If
        End If
        If String.IsNullOrEmpty(Request.QueryString("treeclick")) Then
        Else
            ' The current selection is cleared first because a DropDownList rejects having two
            ' items selected. If no item has the treeclick value, FindByValue returns Nothing and
            ' setting Selected fails.
            DropDownListServices.SelectedItem.Selected = False
            DropDownListServices.Items.FindByValue(Request.QueryString("treeclick")).Selected = True

        End If



        ' The header label for view 1 is filled in one of two ways. A serviceid in the query
        ' string takes priority. Otherwise the title comes from the selected news group: category,
        ' then its ContentServiceID, then that service's title. For example, a group whose
        ' category has ContentServiceID 3 shows the title of service 3. `And` evaluates both
        ' operands.
        If MultiViewContentGroup.ActiveViewIndex = 1 And Not (String.IsNullOrEmpty(Request.QueryString("serviceid"))) Then
            Dim ContentBLLX As New ContentBLL
            Dim ContentServicesDataTable As Content.ContentServicesDataTable = ContentBLLX.ContentServiceByContentServiceID(Request.QueryString("serviceid"))
            Dim ContentServicesRow As Content.ContentServicesRow = ContentServicesDataTable.Rows(0)
            Dim ServiceName As String = ContentServicesRow.Title
            Label1.Text = ServiceName

        ElseIf MultiViewContentGroup.ActiveViewIndex = 1 And Not String.IsNullOrEmpty(DropDownListNewsGroup.SelectedValue) Then
            Dim ContentBLL8 As New ContentBLL
            Dim ContentCategoriesDataTable8 As Content.ContentCategoriesDataTable = ContentBLL8.ContentCategoryByContentCategoryID(DropDownListNewsGroup.SelectedValue)

            Dim ContentCategoriesRow8 As Content.ContentCategoriesRow = ContentCategoriesDataTable8.Rows(0)
            Dim ServiceID8 As Long = ContentCategoriesRow8.ContentServiceID
            Dim ContentServicesDataTable8 As Content.ContentServicesDataTable = ContentBLL8.ContentServiceByContentServiceID(ServiceID8)

            Dim ContentServicesRow8 As Content.ContentServicesRow = ContentServicesDataTable8.Rows(0)
            Dim ServiceName8 As String = ContentServicesRow8.Title
            Label1.Text = ServiceName8

        End If


    End Sub


    ''' <summary>
    ''' HiddenFieldPageMode decides between insert and update. All result labels are hidden first,
    ''' so only the one matching this attempt shows. Result codes: 1 shows success, -1 and -1000
    ''' show failure, and -2 shows the duplicate-name label. Any other code shows no label.
    ''' </summary>
    Protected Sub ButtonRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRegister.Click
        LabelFaildGroup.Visible = False
        LabelGroupNameDublicate.Visible = False
        LabelSuccessGroup.Visible = False
        Dim ParentDirectoryID As Long
        ' The placeholder value 0 that ResetForm adds becomes parent 0. Any other selected value
        ' is converted to Long.
        If DropDownListGroupParentName.SelectedValue = 0 Then
            ParentDirectoryID = 0
        Else
            ParentDirectoryID = DropDownListGroupParentName.SelectedValue
        End If
        If HiddenFieldPageMode.Value = "Insert" Then
            Dim ContentBLL4 As New ContentBLL
            Dim ResultCode4 As Integer = ContentBLL4.InsertNewContentCategory(DropDownListServices.SelectedValue, ParentDirectoryID, Me.TextBoxGroupName.Text, IIf(Not (TextBoxUrl.Text = ""), "http://" & TextBoxUrl.Text, Nothing), 0, RadioButtonListGroupStatus.SelectedValue, TextBoxGroupCustomOrder.Text, Session("UserID"))
            If (ResultCode4 = 1) Then
                Me.LabelSuccessGroup.Visible = True
            ElseIf (ResultCode4 = -1) Then
                Me.LabelFaildGroup.Visible = True
            ElseIf ResultCode4 = -2 Then
                Me.LabelGroupNameDublicate.Visible = True

            ElseIf (ResultCode4 = -1000) Then
                Me.LabelFaildGroup.Visible = True
            End If
            ResetForm()
        ElseIf HiddenFieldPageMode.Value = "Update" Then
            Dim ContentBLL3 As New ContentBLL
            ' The update passes the dropdown's selected value directly as the parent and builds
            ' the URL the same way as the insert does.
            Dim ResultCode3 As Integer = ContentBLL3.UpdateContentCategory(Me.HiddenFieldContentCategoryID.Value, DropDownListServices.SelectedValue, DropDownListGroupParentName.SelectedValue, Me.TextBoxGroupName.Text, IIf(Not (TextBoxUrl.Text = ""), "http://" & TextBoxUrl.Text, Nothing), 0, RadioButtonListGroupStatus.SelectedValue, TextBoxGroupCustomOrder.Text, Session("UserID"))
            If (ResultCode3 = 1) Then
                Me.LabelSuccessGroup.Visible = True
            ElseIf (ResultCode3 = -1) Then
                Me.LabelFaildGroup.Visible = True
            ElseIf ResultCode3 = -2 Then
                Me.LabelGroupNameDublicate.Visible = True

            ElseIf (ResultCode3 = -1000) Then
                Me.LabelFaildGroup.Visible = True
            End If
            ' After an update, the button text and page mode return to insert, so the next submit
            ' creates a new category unless something sets Update again.
            Me.ButtonRegister.Text = "  ثبت  "
            HiddenFieldPageMode.Value = "Insert"
            ResetForm()
        End If


        ' The news search data source is reset after every click, whichever branch ran, including
        ' when the mode is neither Insert nor Update.
        SetObjectDataSourceNewsSearch()
    End Sub

End Class
