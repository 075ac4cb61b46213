Imports Persia
Imports System.Web.UI
Imports System.Data.OleDb
Imports System.Web.UI.WebControls
Partial Public Class outcry
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Returns the URL stored on the category with the given ID, or Nothing when that URL is empty.
    ''' With no As clause the result is typed Object. The category must exist, since Rows(0) on an
    ''' empty table throws.
    ''' </summary>
    Public Function UrlLink(ByVal ContentCategoryID As Int64)
        Dim CatBll As New ContentBLL
        Dim content As Content.ContentCategoriesDataTable = CatBll.ContentCategoryByContentCategoryID(ContentCategoryID)
        Dim row As Content.ContentCategoriesRow = content.Rows(0)
        Dim linkUrl = row.URL
        If linkUrl <> "" Then
            Return row.URL
        Else
            Return Nothing
        End If
    End Function


    ''' <summary>
    ''' Gives the title of the category with the given ID, or a fixed text when the value is DBNull,
    ''' as for a group with no parent. The argument is Object so a bound DBNull can be passed
    ''' unchanged. Any other value is looked up and must exist.
    ''' </summary>
    Public Function ParentName(ByVal ContentCategoryID As Object) As String
        If ContentCategoryID Is DBNull.Value Then
            Return "هیچکدام"
        Else
            Dim CatBll As New ContentBLL
            Dim content As Content.ContentCategoriesDataTable = CatBll.ContentCategoryByContentCategoryID(ContentCategoryID)
            Dim row As Content.ContentCategoriesRow = content.Rows(0)
            Return row.Title
        End If
    End Function

    ''' <summary>
    ''' Looks up the service's title. As with the other lookups, the row must exist.
    ''' </summary>
    Public Function ServiceName(ByVal ContentServiceID As Object) As String
        Dim CatBll As New ContentBLL
        Dim content As Content.ContentServicesDataTable = CatBll.ContentServiceByContentServiceID(ContentServiceID)
        Dim row As Content.ContentServicesRow = content.Rows(0)
        Return row.Title
    End Function

    ''' <summary>
    ''' Picks the archive or not-archived icon path from the item's Archived flag, which is read
    ''' again from the database by ID rather than taken from the caller's row.
    ''' </summary>
    Public Function IsArchive(ByVal ContentID As Int64) As String
        Dim ContentBLL As New ContentBLL
        Dim ContentdDataTable As Content.ContentsDataTable = ContentBLL.ContentsByContentID(ContentID)
        Dim ContentRow As Content.ContentsRow = ContentdDataTable.Rows(0)
        Dim archived As Boolean
        archived = ContentRow.Archived
        If archived = True Then
            Return "~/CPanel/Images/Archive.png"
        Else
            Return "~/CPanel/Images/NoArchive.png"
        End If
    End Function

    ''' <summary>
    ''' Maps a group's Status to an icon path: True gives the unlock picture and False the lock
    ''' picture.
    ''' </summary>
    Public Function CategoryStatus(ByVal Stutus As Boolean) As String
        Select Case Stutus
            Case True
                Return "~/CPanel/Images/Unlock.jpg"
            Case False
                Return "~/CPanel/Images/Lock.jpg"
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns view 0 to a blank insert form and refreshes every control that shows groups: the
    ''' parent list, the groups grid and the tree. ButtonRegister_Click,
    ''' DropDownListServices_SelectedIndexChanged and the group delete handlers call it after each
    ''' change.
    ''' </summary>
    Public Sub ResetForm()
        TextBoxGroupName.Text = ""
        TextBoxGroupCustomOrder.Text = 0
        TextBoxGroupName.Focus()
        ' The parent list is rebuilt starting from a single item with value 0, the value
        ' ButtonRegister_Click reads as no parent. The data-bound groups are bound after it.
        DropDownListGroupParentName.Items.Clear()
        Dim ListItem As New ListItem
        ListItem.Text = "(هیچکدام)"
        ListItem.Value = 0
        DropDownListGroupParentName.Items.Add(ListItem)
        DropDownListGroupParentName.DataBind()
        ' The grid is rebound before its row count is read below, so the visibility of
        ' GroupNameTable follows the current data.
        GridViewContentsGroup.DataBind()
        TextBoxGroupCustomOrder.Text = 0
        RadioButtonListAttachmentStatus.SelectedIndex = 0
        TextBoxAttachmentCustomOrder.Text = 0
        TextBoxNewsCustomOrder.Text = 0
        TextBoxUrl.Text = ""
        TreeView()
        ' GroupNameTable holds the groups' select and delete links, and it shows only while the
        ' grid has rows.
        If GridViewContentsGroup.Rows.Count = 0 Then
            GroupNameTable.Visible = False
        End If
        If GridViewContentsGroup.Rows.Count <> 0 Then
            GroupNameTable.Visible = True
        End If
        RadioButtonListGroupStatus.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Runs on every request. The query's id picks the view, while groupid, attachtoid and
    ''' treeclick preset that view's lists. The items view's label then names the current service.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim contentbll As New ContentBLL
        ' Runs on postbacks too. A service is inserted under the owner signature and the session's
        ' user only when the count returned for the query's ownersignature equals 1.
        If contentbll.CountContentServicesByOwnerSignature(Request.QueryString("ownersignature")) = 1 Then
            contentbll.InsertNewService("سرویس مزایده و مناقصه فارسی", "tender", True, 0, Session("UserID"))
        End If
        ' The requested view's select and delete links are shown or hidden by its grid's rows
        ' before the view is switched: id 4 is the archive, 5 the search (which also sets its data
        ' source), 1 the items and 2 the attachments.
        Dim Temp As Integer = Request.QueryString("id")
        If Temp = 4 Then
            SellectAllButtons()
        Else
            If Temp = 5 Then
                SearchSellectAll()
            Else
                If Temp = 1 Then
                    NewsSellectTable()
                Else
                    If Temp = 2 Then
                        AttachTable()
                    End If
                End If
            End If
        End If
        ' The order boxes are set to 0 and the services list and tree are bound only on the first
        ' load. On postbacks the controls keep their own values.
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
        Dim Active As Integer = Request.QueryString("id")
        ' The id value is used directly as the view index, so it must be between 0 and 5;
        ' otherwise setting ActiveViewIndex throws.
        MultiViewContentGroup.ActiveViewIndex = Active

        If Me.Page.IsPostBack = False Then
            ' Without groupid the item groups list is bound from ObjectDataSourceNewsGroupName0.
            ' With groupid, the value is kept in HiddenFieldClick across postbacks and
            ' ObjectDataSourceNewsGroupName is used. Either way the items grid is bound next, and
            ' Tablex shows only when that grid has rows.
            If String.IsNullOrEmpty(Request.QueryString("groupid")) Then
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
                TreeView()
                GridViewNews.DataBind()
                Tablex.Visible = False
                If GridViewNews.Rows.Count <> 0 Then
                    Tablex.Visible = True
                End If
            End If

        End If

        If Me.Page.IsPostBack = False Then
            ' attachtoid comes from the AttachNews redirect in GridViewNews_RowCommand. It is kept
            ' in HiddenFieldContentID, which NewsTitle and the attachments grid read, and Table22
            ' shows only when the item has attachments.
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

        ' A treeclick value selects the service with that value in DropDownListServices. The old
        ' selection is cleared first, because a DropDownList with two selected items throws when
        ' it renders. The value must be in the list, since FindByValue otherwise gives Nothing.
        If String.IsNullOrEmpty(Request.QueryString("treeclick")) Then
        Else
            DropDownListServices.SelectedItem.Selected = False
            DropDownListServices.Items.FindByValue(Request.QueryString("treeclick")).Selected = True
        End If
        ' Label1 in view 1 shows a service title. It comes from serviceid when that is given;
        ' otherwise the code goes from the selected group to its service. For example, a group
        ' whose ContentServiceID is 3 shows the title of service 3.
        If MultiViewContentGroup.ActiveViewIndex = 1 And Not String.IsNullOrEmpty(Request.QueryString("serviceid")) Then
            Dim service As New ContentBLL
            Dim data As Content.ContentServicesDataTable = service.ContentServiceByContentServiceID(Request.QueryString("serviceid"))
            Dim row As Content.ContentServicesRow = data.Rows(0)
            Dim ser As String = row.Title
            Label1.Text = ser
        Else
            If MultiViewContentGroup.ActiveViewIndex = 1 And Not String.IsNullOrEmpty(DropDownListNewsGroup.SelectedValue) Then
                Dim cat As New ContentBLL
                Dim s As Content.ContentCategoriesDataTable = cat.ContentCategoryByContentCategoryID(DropDownListNewsGroup.SelectedValue)
                Dim r As Content.ContentCategoriesRow = s.Rows(0)
                Dim Id As Int64 = r.ContentServiceID
                Dim dtt As Content.ContentServicesDataTable = cat.ContentServiceByContentServiceID(Id)
                Dim roww As Content.ContentServicesRow = dtt.Rows(0)
                Dim xx As String = roww.Title
                Label1.Text = xx
            End If
        End If

    End Sub

    ''' <summary>
    ''' Saves the group form, inserting or updating as HiddenFieldPageMode says. Result 1 shows the
    ''' success label, -2 the duplicate-name label, and -1 or -1000 the failure label; any other
    ''' code shows none of them. Both modes end in ResetForm.
    ''' </summary>
    Protected Sub ButtonRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRegister.Click
        LabelFaildGroup.Visible = False
        LabelGroupNameDublicate.Visible = False
        LabelSuccessGroup.Visible = False
        Dim Group As Int64
        ' Parent 0 is the none item that ResetForm adds, and it is passed as 0.
        If (DropDownListGroupParentName.SelectedValue = 0) Then
            Group = 0
        Else
            Group = DropDownListGroupParentName.SelectedValue
        End If
        Dim Result As Integer
        If (HiddenFieldPageMode.Value = "Insert") Then
            Dim Res As New ContentBLL
            Result = Res.InsertNewContentCategory(DropDownListServices.SelectedValue, Group, TextBoxGroupName.Text, If(TextBoxUrl.Text <> "", "http://" + TextBoxUrl.Text, Nothing), 0, RadioButtonListGroupStatus.SelectedValue, TextBoxGroupCustomOrder.Text, Session("UserID"))
            If Result = 1 Then
                LabelSuccessGroup.Visible = True
            Else
                If Result = -1 Then
                    LabelFaildGroup.Visible = True

                Else
                    If Result = -2 Then
                        LabelGroupNameDublicate.Visible = True
                    Else
                        If Result = -1000 Then
                            LabelFaildGroup.Visible = True
                        End If
                    End If
                End If
            End If
            ResetForm()

        Else
            If (HiddenFieldPageMode.Value = "Update") Then
                Dim ersho As New ContentBLL
                ' The update uses the category ID that GridViewContentsGroup_RowCommand put in
                ' HiddenFieldContentCategoryID, and passes the parent value exactly as selected.
                Result = ersho.UpdateContentCategory(HiddenFieldContentCategoryID.Value, DropDownListServices.SelectedValue, DropDownListGroupParentName.SelectedValue, TextBoxGroupName.Text, If(TextBoxUrl.Text <> "", "http://" + TextBoxUrl.Text, Nothing), 0, RadioButtonListGroupStatus.SelectedValue, TextBoxGroupCustomOrder.Text, Session("UserID"))
                If Result = 1 Then
                    LabelSuccessGroup.Visible = True
                Else
                    If Result = -1 Then
                        LabelFaildGroup.Visible = True

                    Else
                        If Result = -2 Then
                            LabelGroupNameDublicate.Visible = True
                        Else
                            If Result = -1000 Then
                                LabelFaildGroup.Visible = True
                            End If
                        End If
                    End If
                End If
                ' The button text and the mode go back to insert, so the next save adds a new
                ' group.
                ButtonRegister.Text = "  ثبت  "
                HiddenFieldPageMode.Value = "Insert"
                ResetForm()
            End If
        End If
        ' Reapplies the search view's criteria rows and data source after the save.
        SetObjectDataSourceNewsSearch()
    End Sub
End Class
