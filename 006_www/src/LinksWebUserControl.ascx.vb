' Renders a grid of links whose look is set by the host page through string properties, each kept
' in a hidden field so the value is posted back with the form. The Get functions turn an empty
' setting into Nothing, and several class getters add fixed class names before or after the stored
' value. On first load, Page_Load binds the grid, hides either the hyperlink or the link button in
' each row, and hides the image column when images are off. A "view" row command looks up the
' link, stores its ID and URL, and raises ShowLink so the host can read linkID and LinkURL.
Partial Public Class LinksWebUserControl
    Inherits System.Web.UI.UserControl

    ''' <summary>
    ''' RowCommand uses this business-layer object to fetch a link by its ID.
    ''' </summary>
    Public Linkclass As New LinksBLL

    Function ShowPic(ByVal LinkID As Long) As String
        ' For LinkID 42 this returns "../Picture.aspx?LinkID=42", which is relative to the parent
        ' folder.
        Return "../Picture.aspx?LinkID=" + LinkID.ToString
    End Function

    Function GetClassLine() As String

        ' An empty hidden field gives Nothing rather than an empty string, so callers can tell an
        ' unset class apart from a set one.
        If String.IsNullOrEmpty(Me.ClassLine) Then
            Return Nothing
        Else
            Return Me.ClassLine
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

    Function GetClassCellImage() As String

        If String.IsNullOrEmpty(Me.ClassCellImage) Then
            Return Nothing
        Else
            Return Me.ClassCellImage
        End If

    End Function

    Public Property ClassCellImage() As String
        Get
            ' The fixed class always comes first. Set to "box", this returns "w100px box"; when
            ' unset it still returns "w100px " with a trailing space.
            Return "w100px " + ClassCellImageHiddenField.Value

        End Get
        Set(ByVal value As String)
            ClassCellImageHiddenField.Value = value
        End Set
    End Property

    Function GetClassCellLast() As String

        If String.IsNullOrEmpty(Me.ClassCellLast) Then
            Return Nothing
        Else
            Return Me.ClassCellLast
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

    Function GetClassCellBlank() As String

        If String.IsNullOrEmpty(Me.ClassCellBlank) Then
            Return Nothing
        Else
            Return Me.ClassCellBlank
        End If

    End Function

    Public Property ClassCellBlank() As String
        Get
            ' The fixed class goes after the stored value, which lives in the center hidden field.
            ' For example, "mid" gives "mid w10px ".
            Return ClassCellCenterHiddenField.Value + " w10px "
        End Get
        Set(ByVal value As String)
            ClassCellCenterHiddenField.Value = value
        End Set
    End Property
    Function GetClassTable() As String

        If String.IsNullOrEmpty(Me.ClassTable) Then
            Return Nothing
        Else
            Return Me.ClassTable
        End If

    End Function

    Public Property ClassTable() As String
        Get
            ' Set to "grid", this returns "w100p grid".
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

    Public Function GetTarget() As String

        If String.IsNullOrEmpty(Me.Target) Then
            ' An unset target falls back to "_self", which opens the link in the same window or
            ' frame.
            Return "_self"
        Else
            Return Me.Target
        End If

    End Function

    ReadOnly Property linkID()
        Get
            ' This is empty until RowCommand stores the ID of a link chosen with the "view"
            ' command.
            Return LinkIDHiddenField.Value
        End Get

    End Property

    ReadOnly Property LinkURL()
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

    Public Property VisibleImage() As Boolean
        Get
            ' The setter stores the Boolean as text, such as "True", and CBool reads it back. An
            ' empty field makes CBool throw InvalidCastException, so this must be set before
            ' Page_Load runs.
            Return CBool(ShowImageHiddenField.Value)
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

    Function GetClassTitle() As String

        If String.IsNullOrEmpty(Me.ClassTitle) Then
            Return Nothing
        Else
            Return Me.ClassTitle
        End If

    End Function

    Public Property ClassImage() As String

        Get
            ' The stored value comes first. For example, "pic " gives "pic w100px h100px aligntop
            ' ".
            Return ClassPictureHiddenField.Value + "w100px h100px aligntop "

        End Get
        Set(ByVal value As String)
            ClassPictureHiddenField.Value = value
        End Set
    End Property

    Function GetClassImage() As String

        If String.IsNullOrEmpty(Me.ClassImage) Then
            Return Nothing
        Else
            Return Me.ClassImage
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

    Function GetClassURL() As String

        If String.IsNullOrEmpty(Me.ClassURL) Then
            Return Nothing
        Else
            Return Me.ClassURL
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

    Public Property Languge() As String

        Get
            ' Builds the global resource class name. For example, "en" gives "Content_en".
            Return "Content_" + LanguageHiddenField.Value

        End Get
        Set(ByVal value As String)
            LanguageHiddenField.Value = value
        End Set
    End Property

    Function GetClassDescription() As String

        If String.IsNullOrEmpty(Me.ClassDescription) Then
            Return Nothing
        Else
            Return Me.ClassDescription
        End If

    End Function
   
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Row visibility is set on first load only; this method does not rebind the grid on
        ' postback.
        If Not Page.IsPostBack Then
            PageLiteral.Text = CStr(GetGlobalResourceObject(Me.Languge, "LinkPageDirection"))
            ' Binds the rows now; the grid would otherwise bind only after this, and the loops find none.
            LinksGridView1.DataBind()



            ' A target of "off", in any letter case, hides Hyperlink and keeps LinkButton; any
            ' other value hides LinkButton. Every row must contain both IDs, or FindControl
            ' returns Nothing and setting Visible throws.
            If Me.Target.ToLower = "off" Then
                For index = 0 To LinksGridView1.Rows.Count - 1
                    LinksGridView1.Rows(index).FindControl("Hyperlink").Visible = False
                Next
            Else
                For index = 0 To LinksGridView1.Rows.Count - 1
                    LinksGridView1.Rows(index).FindControl("LinkButton").Visible = False
                Next

            End If

            ' With images off, the ImageColumn control is hidden in every bound row.
            If Me.VisibleImage = False Then
                For index = 0 To LinksGridView1.Rows.Count - 1
                    LinksGridView1.Rows(index).FindControl("ImageColumn").Visible = False

                Next

            End If


        End If
    End Sub

    ''' <summary>
    ''' Handlers run after the link's ID and URL are stored, so they can read linkID and LinkURL.
    ''' </summary>
    Public Event ShowLink()

    Protected Sub LinksGridView1_RowCommand(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.GridViewCommandEventArgs) Handles LinksGridView1.RowCommand
        If e.CommandName = "view" Then
            Dim Links As LinksDAL.LinksDataTable
            ' The command argument carries the link ID; CType throws if it cannot be read as a
            ' number.
            Links = Linkclass.LinksByLinkID(CType(e.CommandArgument, Long))

            ' When no link matches, nothing is stored and ShowLink is not raised, so the earlier
            ' ID and URL stay in place.
            If Links.Rows.Count > 0 Then
                Dim LinksLine As LinksDAL.LinksRow
                LinksLine = CType(Links.Rows(0), LinksDAL.LinksRow)
                ' These fields must be filled before RaiseEvent, because handlers read them while
                ' the event runs.
                LinkIDHiddenField.Value = CStr(e.CommandArgument)
                URLHiddenField.Value = LinksLine.URL
                RaiseEvent ShowLink()
            End If


        End If


    End Sub
End Class
