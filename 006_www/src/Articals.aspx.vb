' Code-behind for a content administration page that manages categories (groups), news items and
' attachments in several views chosen by the id query-string value. Page_Load sets the active view
' of MultiViewContentGroup from that value, binds grids and drop-downs on first load, and reads
' groupid, attachtoid, treeclick and serviceid from the query string to preselect data.
' ButtonRegister_Click inserts or updates a category depending on HiddenFieldPageMode, then calls
' ResetForm to clear the inputs and rebind. The public functions each look up a single row through
' ContentBLL and return a title, URL or image path.
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Partial Public Class Articals
    Inherits System.Web.UI.Page


    ''' <summary>
    ''' Returns the category's stored URL, or Nothing when it is empty. The lookup must match at
    ''' least one row, because Rows.Item(0) throws on an empty table.
    ''' </summary>
    Public Function UrlLink(ByVal ContentCategoryID As Long)


        Dim BLL As New ContentBLL

        Dim Contents As Content.ContentCategoriesDataTable = BLL.ContentCategoryByContentCategoryID(ContentCategoryID)
        Dim row As Content.ContentCategoriesRow = Contents.Rows.Item(0)

        If row.URL <> "" Then
            Return row.URL
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' A DBNull parent ID means a top-level category, so a fixed placeholder title is returned
    ''' without touching the database. Otherwise the ID is converted with CLng and the first
    ''' matching category's Title is returned.
    ''' </summary>
    Public Function ParentName(ByVal ContentCategoryID As Object) As String
        If ContentCategoryID Is DBNull.Value Then
            Return "هیچکدام"
        Else

            Dim BLL As New ContentBLL
            Dim Contents As Content.ContentCategoriesDataTable = BLL.ContentCategoryByContentCategoryID(CLng(ContentCategoryID))
            Dim row As Content.ContentCategoriesRow = Contents.Rows.Item(0)

            Return row.Title

        End If


    End Function
    ''' <summary>
    ''' Converts the ID with CLng, so DBNull or non-numeric input throws. The first matching service
    ''' row supplies the title.
    ''' </summary>
    Public Function ServiceName(ByVal ContentServiceID As Object) As String
        Dim BLL As New ContentBLL
        Dim Services As Content.ContentServicesDataTable = BLL.ContentServiceByContentServiceID(CLng(ContentServiceID))
        Dim row As Content.ContentServicesRow = Services.Rows.Item(0)

        Return row.Title


    End Function
    ''' <summary>
    ''' Maps the content's Archived flag to one of two icon paths. The ContentID must exist, or
    ''' Rows.Item(0) throws.
    ''' </summary>
    Public Function IsArchive(ByVal ContentID As Long) As String


        Dim BLL1 As New ContentBLL
        Dim Contents As Content.ContentsDataTable = BLL1.ContentsByContentID(ContentID)
        Dim row1 As Content.ContentsRow = Contents.Rows.Item(0)
        Dim checker As Boolean = row1.Archived

        If checker Then

            Return "~/CPanel/Images/Archive.png"

        Else

            Return "~/CPanel/Images/NoArchive.png"

        End If



    End Function

    ''' <summary>
    ''' True maps to the unlock icon and False to the lock icon.
    ''' </summary>
    Public Function CategoryStatus(ByVal Stutus As Boolean) As String

        Select Case Stutus

            Case True

                Return "~/CPanel/Images/Unlock.jpg"

            Case False

                Return "~/CPanel/Images/Lock.jpg"

        End Select


    End Function
    ''' <summary>
    ''' Clears the category, attachment and news inputs back to their defaults. The parent list gets
    ''' a single placeholder item with value 0, which ButtonRegister_Click treats as having no
    ''' parent.
    ''' </summary>
    Sub ResetForm()


        TextBoxGroupName.Text = ""
        TextBoxGroupCustomOrder.Text = 0
        TextBoxGroupName.Focus()
        DropDownListGroupParentName.Items.Clear()
        Dim li As New ListItem
        li.Text = "(هیچکدام)"
        li.Value = 0
        DropDownListGroupParentName.Items.Add(li)
        DropDownListGroupParentName.DataBind()
        GridViewContentsGroup.DataBind()
        TextBoxGroupCustomOrder.Text = 0
        RadioButtonListAttachmentStatus.SelectedIndex = 0
        TextBoxAttachmentCustomOrder.Text = 0
        TextBoxNewsCustomOrder.Text = 0
        TextBoxUrl.Text = ""


        ' GroupNameTable is hidden when the rebound grid has no rows and shown otherwise.
        TreeView()
        If GridViewContentsGroup.Rows.Count = 0 Then
            GroupNameTable.Visible = False
        End If
        If GridViewContentsGroup.Rows.Count <> 0 Then
            GroupNameTable.Visible = True
        End If
    End Sub
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Blla As New ContentBLL
        ' A service is inserted only when the count for the ownersignature query value is exactly
        ' 1, with the current session user recorded as its creator.
        If Blla.CountContentServicesByOwnerSignature(Request.QueryString("ownersignature")) = 1 Then
            Blla.InsertNewService("سرویس مقالات فارسی", "articals", 1, 0, Session("UserID"))
        End If
        ' A missing id converts to 0, so no case matches. Case 5 is listed but does nothing.
        Dim P As Integer = CInt(Request.QueryString("id"))
        Select Case P

            Case 4

                GroupName()


            Case 5

            Case 1

                NewsSellectTable()

            Case 2

                AttachTable()

        End Select

        If Not Page.IsPostBack Then
            TextBoxGroupCustomOrder.Text = 0
            TextBoxAttachmentCustomOrder.Text = 0
            TextBoxNewsCustomOrder.Text = 0
            DropDownListService()

            TreeView()

        End If
        ' Each block below shows its table only when the grid for that view has rows.
        If Request.QueryString("id") = 0 Then
            If GridViewContentsGroup.Rows.Count = 0 Then
                GroupNameTable.Visible = False

            End If
            If GridViewContentsGroup.Rows.Count <> 0 Then
                GroupNameTable.Visible = True

            End If
        End If

        If Request.QueryString("id") = 1 Then
            If GridViewNews.Rows.Count = 0 Then
                Tablex.Visible = False

            End If
            If GridViewNews.Rows.Count <> 0 Then
                Tablex.Visible = True

            End If
        End If

        If Request.QueryString("id") = 2 Then
            If GridViewAttachments.Rows.Count = 0 Then
                Table22.Visible = False
            End If

            If GridViewAttachments.Rows.Count <> 0 Then
                Table22.Visible = True
            End If

        End If
        ' The same id value selects the view. For example, id=2 shows the third view, and a
        ' missing id shows the first.
        MultiViewContentGroup.ActiveViewIndex = CInt(Request.QueryString("id"))


        If Not Page.IsPostBack Then


            ' Without groupid, the news group list binds from ObjectDataSourceNewsGroupName0. With
            ' groupid, that value is first stored in HiddenFieldClick and the list binds from
            ' ObjectDataSourceNewsGroupName.
            If String.IsNullOrEmpty(Request.QueryString("groupid")) Then

                DropDownListNewsGroup.DataSource = ObjectDataSourceNewsGroupName0
                DropDownListNewsGroup.DataBind()

                GridViewNews.DataBind()
                Tablex.Visible = False
                If GridViewNews.Rows.Count > 0 Then
                    Tablex.Visible = True
                End If

            Else
                HiddenFieldClick.Value = Request.QueryString("groupid")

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

        ' attachtoid names the content whose attachments are shown. It is kept in
        ' HiddenFieldContentID before NewsTitle and the grid bind run.
        If Not Page.IsPostBack Then


            If String.IsNullOrEmpty(Request.QueryString("attachtoid")) Then

            Else


                HiddenFieldContentID.Value = Request.QueryString("attachtoid")

                NewsTitle()


                GridViewAttachments.DataBind()
                Table22.Visible = False
                If GridViewAttachments.Rows.Count > 0 Then
                    Table22.Visible = True
                End If
                TreeView()

            End If
        End If

        If String.IsNullOrEmpty(Request.QueryString("treeclick")) Then

        Else
            ' A DropDownList throws when more than one item is selected, so the current item is
            ' cleared first. FindByValue returns Nothing when no item has the treeclick value.
            DropDownListServices.SelectedItem.Selected = False
            DropDownListServices.Items.FindByValue(Request.QueryString("treeclick")).Selected = True


        End If


        ' On view 1 the label shows a service title. It comes directly from serviceid when that is
        ' present, and otherwise from the service that owns the selected news group.
        If MultiViewContentGroup.ActiveViewIndex = 1 And Not String.IsNullOrEmpty(Request.QueryString("serviceid")) Then

            Dim BLL1 As New ContentBLL

            Dim Service As Content.ContentServicesDataTable = BLL1.ContentServiceByContentServiceID(CLng(Request.QueryString("serviceid")))
            Dim row As Content.ContentServicesRow = Service.Rows.Item(0)


            Dim servicetitle As String = row.Title
            Label1.Text = servicetitle

        ElseIf MultiViewContentGroup.ActiveViewIndex = 1 And Not String.IsNullOrEmpty(DropDownListNewsGroup.SelectedValue) Then


            Dim BLL4 As New ContentBLL

            ' This needs a selected group. An empty SelectedValue skips this branch.
            Dim Cc As Content.ContentCategoriesDataTable = BLL4.ContentCategoryByContentCategoryID(CLng(DropDownListNewsGroup.SelectedValue))
            Dim row1 As Content.ContentCategoriesRow = Cc.Rows.Item(0)


            ' The category row only holds the service ID, so a second lookup is needed to get the
            ' service title.
            Dim serviceid As Long = row1.ContentServiceID


            Dim Service As Content.ContentServicesDataTable = BLL4.ContentServiceByContentServiceID(serviceid)
            Dim Rows As Content.ContentServicesRow = Service.Rows.Item(0)


            Dim servicetitle As String = Rows.Title
            Label1.Text = servicetitle


        End If
    End Sub

    ''' <summary>
    ''' The result labels are hidden first so that only the outcome of this click is shown.
    ''' </summary>
    Protected Sub ButtonRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRegister.Click
        LabelFaildGroup.Visible = False
        LabelGroupNameDublicate.Visible = False
        LabelSuccessGroup.Visible = False
        Dim GroupParentNameID As Long

        ' A parent value of 0 is the placeholder for no parent and is stored as 0.
        If DropDownListGroupParentName.SelectedValue = 0 Then
            GroupParentNameID = 0
        Else
            GroupParentNameID = CLng(DropDownListGroupParentName.SelectedValue)
        End If

        If HiddenFieldPageMode.Value = "Insert" Then
            Dim BLL1 As New ContentBLL
            Dim Result As Integer = BLL1.InsertNewContentCategory _
                (CLng(DropDownListServices.SelectedValue), _
                 GroupParentNameID, _
                 TextBoxGroupName.Text, _
                 If(TextBoxUrl.Text <> "", "http://" & TextBoxUrl.Text, Nothing), _
                 0, _
                 RadioButtonListGroupStatus.SelectedValue, _
                 TextBoxGroupCustomOrder.Text, _
                 Session("UserID"))

            ' Result codes: 1 is success, -2 is a duplicate name, and -1 or -1000 show the failure
            ' label. Any other value shows no label.
            If Result = 1 Then
                LabelSuccessGroup.Visible = True
            ElseIf Result = -1 Then
                LabelFaildGroup.Visible = True
            ElseIf Result = -2 Then

                LabelGroupNameDublicate.Visible = True
            ElseIf Result = -1000 Then


                LabelFaildGroup.Visible = True
            End If

            ResetForm()


        ElseIf HiddenFieldPageMode.Value = "Update" Then

            Dim BLL2 As New ContentBLL
            Dim Result As Integer = BLL2.UpdateContentCategory _
                (CLng(HiddenFieldContentCategoryID.Value), _
                 CLng(DropDownListServices.SelectedValue), _
                 CLng(DropDownListGroupParentName.SelectedValue), _
                 TextBoxGroupName.Text, _
                 If(TextBoxUrl.Text <> "", "http://" & TextBoxUrl.Text, Nothing), _
                 0, _
                 RadioButtonListGroupStatus.SelectedValue, _
                 TextBoxGroupCustomOrder.Text, _
                 Session("UserID"))

            If Result = 1 Then
                LabelSuccessGroup.Visible = True
            ElseIf Result = -1 Then
                LabelFaildGroup.Visible = True
            ElseIf Result = -2 Then

                LabelGroupNameDublicate.Visible = True
            ElseIf Result = -1000 Then


                LabelFaildGroup.Visible = True
            End If

            ' After an update, the button caption and the mode go back to Insert, so the next
            ' click adds a new category.
            ButtonRegister.Text = "  ثبت  "
            HiddenFieldPageMode.Value = "Insert"

            ResetForm()

        End If
    End Sub


End Class
