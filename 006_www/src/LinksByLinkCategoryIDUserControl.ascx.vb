' Shows the links of one category in a grid and keeps every setting (target, CSS classes,
' category, language, image visibility) in hidden fields, so the values survive postbacks without
' server-side storage. The Get functions hand the markup Nothing in place of an empty setting. On
' the first request Page_Load binds the grid and hides, in each row, either the hyperlink or the
' link button, and optionally the image column. A row's "view" command looks up that link, stores
' its ID and URL, then raises ShowLink so a host can read linkID and LinkURL. Target and
' VisibleImage are read during that first Page_Load, so a host must set them before then.
Partial Public Class LinksByLinkCategoryIDUserControl
    Inherits System.Web.UI.UserControl

    ''' <summary>
    ''' Data access object created per control instance; only the row command handler uses it, to
    ''' fetch one link by its ID.
    ''' </summary>
    Public Linkclass As New LinksBLL

    ''' <summary>
    ''' Builds the address of the picture page for one link, for example LinkID 42 gives
    ''' "../Picture.aspx?LinkID=42", relative to this control's folder.
    ''' </summary>
    Function ShowPic(ByVal LinkID As Long) As String
        Return "../Picture.aspx?LinkID=" & LinkID.ToString
    End Function

    ''' <summary>
    ''' The value "off", in any letter case, makes rows show the link button instead of the
    ''' hyperlink; GetTarget turns an empty value into "_self".
    ''' </summary>
    Public Property Target As String
        Get
            Return TargetHiddenField.Value
        End Get
        Set(ByVal value As String)
            TargetHiddenField.Value = value
        End Set
    End Property
    Function GetClassLine() As String
        If String.IsNullOrEmpty(Me.ClassLine) Then Return Nothing
        Return Me.ClassLine
    End Function
    Public Property ClassLine As String
        Get
            Return ClassLineHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassLineHiddenField.Value = value
        End Set
    End Property
    ''' <summary>
    ''' The ClassCellImage getter always prepends "w100px ", so the string is never empty and this
    ''' check never returns Nothing; GetClassCellBlank, GetClassTable and GetClassImage behave the
    ''' same way.
    ''' </summary>
    Function GetClassCellImage() As String
        If String.IsNullOrEmpty(Me.ClassCellImage) Then Return Nothing
        Return Me.ClassCellImage
    End Function


    Public Property ClassCellImage As String
        Get
            Return "w100px " & ClassCellImageHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassCellImageHiddenField.Value = value
        End Set
    End Property

    Function GetClassCellLast() As String
        If String.IsNullOrEmpty(Me.ClassCellLast) Then Return Nothing
        Return Me.ClassCellLast
    End Function
    Public Property ClassCellLast As String
        Get
            Return ClassCellLastHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassCellLastHiddenField.Value = value
        End Set
    End Property

    Function GetClassCellBlank() As String
        If String.IsNullOrEmpty(Me.ClassCellBlank) Then Return Nothing
        Return Me.ClassCellBlank
    End Function
    ''' <summary>
    ''' Stored in ClassCellCenterHiddenField, not in a field named after this property.
    ''' </summary>
    Public Property ClassCellBlank As String
        Get
            Return "w10px " & ClassCellCenterHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassCellCenterHiddenField.Value = value
        End Set
    End Property


    Function GetClassTable() As String
        If String.IsNullOrEmpty(Me.ClassTable) Then Return Nothing
        Return Me.ClassTable
    End Function
    Public Property ClassTable As String
        Get
            Return "w100p " & ClassTableHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassTableHiddenField.Value = value
        End Set
    End Property


    Function GetTarget() As String
        If String.IsNullOrEmpty(Me.Target) Then Return "_self"
        Return Me.Target
    End Function

    ''' <summary>
    ''' Declared without a type, so it returns Object; it stays empty until a "view" row command
    ''' fills it.
    ''' </summary>
    ReadOnly Property linkID
        Get
            Return LinkIDHiddenField.Value
        End Get
    End Property
    ReadOnly Property LinkURL
        Get
            Return URLHiddenField.Value
        End Get
    End Property
    Property LinkCategoryID As String
        Get
            Return LinkCategoryIDHiddenField.Value
        End Get
        Set(ByVal value As String)
            LinkCategoryIDHiddenField.Value = value
        End Set
    End Property

    ''' <summary>
    ''' The Boolean is kept as the text "True" or "False" and converted back on read, so the hidden
    ''' field must hold one of those words before this is read.
    ''' </summary>
    Public Property VisibleImage As Boolean
        Get
            Return ShowImageHiddenField.Value
        End Get
        Set(ByVal value As Boolean)
            ShowImageHiddenField.Value = value
        End Set
    End Property

    Public Property ClassTitle As String
        Get
            Return ClassTitleHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassTitleHiddenField.Value = value
        End Set
    End Property

    Function GetClassTitle() As String
        If String.IsNullOrEmpty(Me.ClassTitle) Then Return Nothing
        Return Me.ClassTitle
    End Function

    Public Property ClassImage As String
        Get
            Return ClassPictureHiddenField.Value & "w100px h100px aligntop "
        End Get
        Set(ByVal value As String)
            ClassPictureHiddenField.Value = value
        End Set
    End Property

    Function GetClassImage() As String
        If String.IsNullOrEmpty(Me.ClassImage) Then Return Nothing
        Return Me.ClassImage
    End Function
    Public Property ClassURL As String
        Get
            Return ClassURLHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassURLHiddenField.Value = value
        End Set
    End Property

    Function GetClassURL() As String
        If String.IsNullOrEmpty(Me.ClassURL) Then Return Nothing
        Return Me.ClassURL
    End Function

    Public Property ClassDescription As String
        Get
            Return ClassDescriptionHiddenField.Value
        End Get
        Set(ByVal value As String)
            ClassDescriptionHiddenField.Value = value
        End Set
    End Property
    ''' <summary>
    ''' The setter stores only the language code; Page_Load passes the prefixed getter value to
    ''' resource lookup.
    ''' </summary>
    Public Property Languge As String
        Get
            ' This builds the global resource class name, for example "en" gives "Content_en".
            Return "Content_" & LanguageHiddenField.Value
        End Get
        Set(ByVal value As String)
            LanguageHiddenField.Value = value
        End Set
    End Property


    Function GetClassDescription() As String
        If String.IsNullOrEmpty(Me.ClassDescription) Then Return Nothing
        Return Me.ClassDescription
    End Function
    ''' <summary>
    ''' All setup runs only on the first request; postbacks skip it, including the resource text and
    ''' the row hiding.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not (Page.IsPostBack) Then
            ' With language "en" this reads key "LinkPageDirection" from the global resource class
            ' "Content_en".
            PageLiteral.Text = Me.GetGlobalResourceObject(Languge, "LinkPageDirection")
            ' Binds the rows now; the grid would otherwise bind only after this, and the loops find none.
            LinksGridView1.DataBind()
            ' ToLower makes "Off" and "OFF" match too; keeping only the link button routes clicks
            ' through a postback to RowCommand instead of navigating directly.
            If Target.ToLower = "off" Then
                For I As Integer = 0 To LinksGridView1.Rows.Count - 1
                    LinksGridView1.Rows(I).FindControl("Hyperlink").Visible = False
                Next
            Else
                For I As Integer = 0 To LinksGridView1.Rows.Count - 1
                    LinksGridView1.Rows(I).FindControl("LinkButton").Visible = False
                Next

            End If
            ' False hides the image cell control in every row; True leaves the rows unchanged.
            If Me.VisibleImage = False Then
                For I As Integer = 0 To LinksGridView1.Rows.Count - 1
                    LinksGridView1.Rows(I).FindControl("ImageColumn").Visible = False
                Next
            End If

        End If

    End Sub
    ''' <summary>
    ''' Carries no arguments; handlers read linkID and LinkURL, which the row command sets just
    ''' before raising it.
    ''' </summary>
    Public Event ShowLink()
    Protected Sub LinksGridView1_RowCommand(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.GridViewCommandEventArgs) Handles LinksGridView1.RowCommand

        ' Other command names are ignored; for "view" the CommandArgument carries the LinkID of
        ' the clicked row.
        If e.CommandName = "view" Then
            Dim dtLinks As LinksDAL.LinksDataTable = Linkclass.LinksByLinkID(e.CommandArgument)

            ' When no link matches, nothing is stored and no event is raised, so the hidden fields
            ' keep the previous link.
            If dtLinks.Rows.Count > 0 Then
                Dim linkrow As LinksDAL.LinksRow = dtLinks.Rows(0)
                ' Both fields are written before RaiseEvent so handlers see the newly chosen link
                ' rather than the previous one.
                Me.LinkIDHiddenField.Value = e.CommandArgument
                Me.URLHiddenField.Value = linkrow.URL
                RaiseEvent ShowLink()
            End If

        End If
    End Sub
End Class
