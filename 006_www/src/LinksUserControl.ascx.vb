' Displays a paged list of links through a ListView, DataPager and ObjectDataSource, and keeps its
' display settings (CSS class strings, link target, image visibility, resource language) in hidden
' fields so they persist across postbacks. Each property reads or writes one hidden field, some
' adding fixed CSS classes on read, and the Get* functions turn an empty value into Nothing, or
' "_self" for the target. A "view" row command looks the link up through LinksBLL, stores its ID
' and URL, then raises ShowLink so the host page can read linkID and LinkURL. After binding, each
' row's HyperLink or LinkButton is hidden according to Target, and its image column according to
' VisibleImage.
Imports System.Web.UI.WebControls

Public Class LinkUserControl
    Inherits System.Web.UI.UserControl

    Protected WithEvents PageLiteral As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents LinkListView As Global.System.Web.UI.WebControls.ListView
    Protected WithEvents DataPager1 As Global.System.Web.UI.WebControls.DataPager
    Protected WithEvents ObjectDataSource1 As Global.System.Web.UI.WebControls.ObjectDataSource
    Protected WithEvents ServiceNameHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents ClassLineHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents ClassCellImageHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents ClassCellLastHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents ClassCellCenterHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents ClassTableHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents TargetHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents LinkIDHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents URLHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents ShowImageHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents ClassTitleHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents ClassPictureHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents ClassURLHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents ClassDescriptionHiddenField As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents LanguageHiddenField As Global.System.Web.UI.WebControls.HiddenField

    ''' <summary>
    ''' Business-layer instance created with each control instance; ItemCommand uses it to fetch a
    ''' link row by ID.
    ''' </summary>
    Public Linkclass As New LinksBLL
    ''' <summary>
    ''' Builds a relative picture URL from the ID, e.g. LinkID 42 gives "../Picture.aspx?LinkID=42".
    ''' </summary>
    Function showpic(ByVal LinkID As Int64) As String
        Return "../Picture.aspx?LinkID=" + LinkID.ToString
    End Function

    ''' <summary>
    ''' Returns Nothing rather than an empty string, so callers can tell an unset class from a set
    ''' one.
    ''' </summary>
    Public Function GetClassLine() As String
        If String.IsNullOrEmpty(ClassLine) Then
            Return Nothing
        Else
            Return ClassLine
        End If
    End Function
    Public Property ClassLine() As String
        Get
            Return ClassLineHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassLineHiddenField.Value = value
        End Set
    End Property

    ''' <summary>
    ''' Because the ClassCellImage getter always prepends "w100px ", the tested value is never empty
    ''' and this function never returns Nothing.
    ''' </summary>
    Public Function GetClassCellImage() As String
        If String.IsNullOrEmpty(ClassCellImage) Then
            Return Nothing
        Else
            Return ClassCellImage
        End If
    End Function
    ''' <summary>
    ''' Read and write are asymmetric: the setter stores the raw value, the getter adds "w100px ",
    ''' e.g. storing "cellA" reads back as "w100px cellA".
    ''' </summary>
    Public Property ClassCellImage() As String
        Get
            Return "w100px " + ClassCellImageHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassCellImageHiddenField.Value = value
        End Set
    End Property

    Public Function GetClassCellLast() As String
        If String.IsNullOrEmpty(ClassCellLast) Then
            Return Nothing
        Else
            Return ClassCellLast
        End If
    End Function
    Public Property ClassCellLast() As String
        Get
            Return ClassCellLastHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassCellLastHiddenField.Value = value
        End Set
    End Property

    ''' <summary>
    ''' Like GetClassCellImage, this never returns Nothing, since the getter always appends " w10px
    ''' ".
    ''' </summary>
    Public Function GetClassCellBlank() As String
        If String.IsNullOrEmpty(ClassCellBlank) Then
            Return Nothing
        Else
            Return ClassCellBlank
        End If
    End Function
    ''' <summary>
    ''' Backed by ClassCellCenterHiddenField; reading adds " w10px ", e.g. stored "mid" reads as
    ''' "mid w10px ".
    ''' </summary>
    Public Property ClassCellBlank() As String
        Get
            Return ClassCellCenterHiddenField.Value + " w10px "
        End Get
        Set(ByVal value As String)
            ClassCellCenterHiddenField.Value = value
        End Set
    End Property

    Public Function GetClassTable() As String
        If String.IsNullOrEmpty(ClassTable) Then
            Return Nothing
        Else
            Return ClassTable
        End If
    End Function
    ''' <summary>
    ''' Reading prefixes "w100p ", e.g. stored "grid" reads as "w100p grid", so GetClassTable never
    ''' returns Nothing.
    ''' </summary>
    Public Property ClassTable() As String
        Get
            Return "w100p " + ClassTableHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassTableHiddenField.Value = value
        End Set
    End Property

    Public Property Target() As String
        Get
            Return TargetHiddenField.Value
        End Get
        Set(ByVal value As String)
            TargetHiddenField.Value = value
        End Set
    End Property
    ''' <summary>
    ''' An unset target falls back to "_self", so callers always get a target value.
    ''' </summary>
    Public Function GetTarget() As String
        If String.IsNullOrEmpty(Target) Then
            Return "_self"
        Else
            Return Target
        End If
    End Function

    ''' <summary>
    ''' Declared without a type, so it returns the hidden field's string as Object; it is filled
    ''' only by a matching "view" command, and stays empty until then, which makes a conversion to a
    ''' number fail.
    ''' </summary>
    Public ReadOnly Property linkID()
        Get
            Return LinkIDHiddenField.Value
        End Get
    End Property

    ''' <summary>
    ''' Holds the URL of the last link found by a "view" command; empty before any match.
    ''' </summary>
    Public ReadOnly Property LinkURL()
        Get
            Return URLHiddenField.Value
        End Get
    End Property

    Public Property ServiceName() As String
        Get
            Return ServiceNameHiddenField.Value
        End Get
        Set(ByVal value As String)
            ServiceNameHiddenField.Value = value
        End Set
    End Property

    ''' <summary>
    ''' The Boolean is stored as its string form ("True"/"False") and converted back on read, so
    ''' reading before any value was set fails to convert an empty string.
    ''' </summary>
    Public Property VisibleImage() As Boolean
        Get
            Return ShowImageHiddenField.Value
        End Get
        Set(ByVal value As Boolean)
            ShowImageHiddenField.Value = value
        End Set
    End Property
    Public Property ClassTitle() As String
        Get
            Return ClassTitleHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassTitleHiddenField.Value = value
        End Set
    End Property
    Public Function GetClassTitle() As String
        If String.IsNullOrEmpty(ClassTitle) Then
            Return Nothing
        Else
            Return ClassTitle
        End If
    End Function
    Public Property ClassImage() As String
        Get
            ' Reading appends " w100px h100px aligntop ", e.g. stored "pic" reads as "pic w100px
            ' h100px aligntop ", so GetClassImage never returns Nothing.
            Return ClassPictureHiddenField.Value + " w100px h100px aligntop "
        End Get
        Set(ByVal value As String)
            ClassPictureHiddenField.Value = value
        End Set
    End Property
    Public Function GetClassImage() As String
        If String.IsNullOrEmpty(ClassImage) Then
            Return Nothing
        Else
            Return ClassImage
        End If
    End Function
    Public Property ClassURL() As String
        Get
            Return ClassURLHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassURLHiddenField.Value = value
        End Set
    End Property
    Public Function GetClassURL() As String
        If String.IsNullOrEmpty(ClassURL) Then
            Return Nothing
        Else
            Return ClassURL
        End If
    End Function
    Public Property ClassDescription() As String
        Get
            Return ClassDescriptionHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassDescriptionHiddenField.Value = value
        End Set
    End Property
    ''' <summary>
    ''' Names the global resource class, e.g. "en" gives "Content_en".
    ''' </summary>
    Public Property Languge() As String
        Get
            Return "Content_" + LanguageHiddenField.Value
        End Get
        Set(ByVal value As String)
            LanguageHiddenField.Value = value
        End Set
    End Property
    Public Function GetClassDescription() As String
        If String.IsNullOrEmpty(ClassDescription) Then
            Return Nothing
        Else
            Return ClassDescription
        End If
    End Function

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Sets the page-direction text from the global resource class named by Languge under the
        ' key "LinkPageDirection", on every load including postbacks.
        PageLiteral.Text = Me.GetGlobalResourceObject(Languge, "LinkPageDirection")
    End Sub

    ''' <summary>
    ''' ShowLink carries no data; handlers read linkID and LinkURL from the control instead.
    ''' </summary>
    Public Delegate Sub ShowLinkEventHandler()
    Public Event ShowLink As ShowLinkEventHandler

    Protected Sub LinkListView_ItemCommand(ByVal sender _
                                           As Object, ByVal e _
                                           As System.Web.UI.WebControls.ListViewCommandEventArgs) _
                                           Handles LinkListView.ItemCommand
        ' Only the "view" command is handled; any other command name is ignored.
        If e.CommandName = "view" Then
            ' The command argument is passed as the link ID through late binding.
            Dim dt As LinksDAL.LinksDataTable = Linkclass.LinksByLinkID(e.CommandArgument)

            ' When no row matches, the hidden fields keep their previous values and ShowLink is
            ' not raised.
            If dt.Rows.Count > 0 Then
                Dim r As LinksDAL.LinksRow = dt.Rows(0)
                ' Both fields are set before RaiseEvent so handlers of ShowLink see the newly
                ' selected link.
                LinkIDHiddenField.Value = e.CommandArgument
                URLHiddenField.Value = r.URL
                RaiseEvent ShowLink()
            End If
        End If
    End Sub

    Protected Sub DataPager1_DataBinding(ByVal sender _
                                         As Object, ByVal e As EventArgs) Handles DataPager1.DataBinding

    End Sub

    Protected Sub LinkListView_DataBinding(ByVal sender As Object, ByVal e _
                                           As EventArgs) Handles LinkListView.DataBinding

    End Sub

    ''' <summary>
    ''' Runs after all items are bound and toggles controls inside each item by their IDs.
    ''' </summary>
    Protected Sub LinkListView_DataBound(ByVal sender As Object, ByVal e As EventArgs) Handles LinkListView.DataBound

        ' Target "off", in any letter case, hides each row's HyperLink and leaves the LinkButton;
        ' any other value, including empty, hides the LinkButton instead.
        If Target.ToLower = "off" Then
            For Each lvi As ListViewItem In Me.LinkListView.Items
                Dim HyperLink As HyperLink = lvi.FindControl("HyperLink")
                lvi.FindControl("HyperLink").Visible = False
            Next
        Else
            For Each lvi As ListViewItem In Me.LinkListView.Items
                lvi.FindControl("LinkButton").Visible = False
            Next
        End If
        ' VisibleImage must already hold "True" or "False" here, since its getter converts the
        ' stored string.
        If Not VisibleImage Then
            For Each lvi As ListViewItem In Me.LinkListView.Items
                lvi.FindControl("ImageColumn").Visible = False
            Next
        End If
    End Sub
End Class
