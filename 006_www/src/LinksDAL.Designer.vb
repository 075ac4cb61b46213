''' <summary>
''' The links typed DataSet: the LinkServices, LinkCategories and Links tables that the
''' LinksDALTableAdapters fill and return, with the columns their mappings and queries name. A null
''' field reads as its type's default (Nothing, 0 or False), so a top-level link group, whose ParentID
''' is null, reads as ParentID 0.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class LinksDAL
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "LinksDAL"
        Me.Tables.Add(New LinkServicesDataTable)
        Me.Tables.Add(New LinkCategoriesDataTable)
        Me.Tables.Add(New LinksDataTable)
    End Sub
    
    '''<summary>A table of the DataSet whose rows are TRow, with its columns given as name and type pairs.</summary>
    Public MustInherit Class LinksDALDataTable(Of TRow As Global.System.Data.DataRow)
        Inherits Global.System.Data.TypedTableBase(Of TRow)
        
        Protected Sub New(ByVal tableName As String, ByVal ParamArray columns() As Object)
            MyBase.New
            Me.TableName = tableName
            For i As Integer = 0 To columns.Length - 1 Step 2
                Me.Columns.Add(CStr(columns(i)), CType(columns(i + 1), Global.System.Type))
            Next
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return CType(Global.System.Activator.CreateInstance(GetType(TRow), Global.System.Reflection.BindingFlags.Instance Or Global.System.Reflection.BindingFlags.NonPublic, Nothing, New Object() {builder}, Nothing), TRow)
        End Function
    End Class
    
    Public MustInherit Class LinksDALRow
        Inherits Global.System.Data.DataRow
        
        Protected Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Protected Function ValueOf(Of T)(ByVal columnName As String) As T
            Dim value As Object = Me(columnName)
            If Global.System.Convert.IsDBNull(value) Then Return Nothing
            Return CType(value, T)
        End Function
    End Class
    
    Public Class LinkServicesDataTable
        Inherits LinksDALDataTable(Of LinkServicesRow)
        
        Public Sub New()
            MyBase.New("LinkServices", "LinkServiceID", GetType(Long), "ServiceName", GetType(String), "OwnerSignature", GetType(String), _
                "UserID", GetType(Long), "CustomOrder", GetType(Short), "Status", GetType(Boolean))
        End Sub
    End Class
    
    Public Class LinkCategoriesDataTable
        Inherits LinksDALDataTable(Of LinkCategoriesRow)
        
        Public Sub New()
            MyBase.New("LinkCategories", "LinkCategoryID", GetType(Long), "ParentID", GetType(Long), "LinkServiceID", GetType(Long), _
                "Title", GetType(String), "Description", GetType(String), "UserID", GetType(Long), "CustomOrder", GetType(Short), "Status", GetType(Boolean))
        End Sub
    End Class
    
    Public Class LinksDataTable
        Inherits LinksDALDataTable(Of LinksRow)
        
        Public Sub New()
            MyBase.New("Links", "LinkID", GetType(Long), "LinkCategoryID", GetType(Long), "Title", GetType(String), "Description", GetType(String), _
                "URL", GetType(String), "UserID", GetType(Long), "CustomOrder", GetType(Short), "Status", GetType(Boolean), _
                "ThumbImage", GetType(Byte()), "ThumbImageType", GetType(String))
        End Sub
    End Class
    
    Public Class LinkServicesRow
        Inherits LinksDALRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Public ReadOnly Property LinkServiceID() As Long
            Get
                Return ValueOf(Of Long)("LinkServiceID")
            End Get
        End Property
        
        Public ReadOnly Property ServiceName() As String
            Get
                Return ValueOf(Of String)("ServiceName")
            End Get
        End Property
    End Class
    
    '''<summary>The columns that a link group and a link both have.</summary>
    Public MustInherit Class LinkItemRow
        Inherits LinksDALRow
        
        Protected Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Public ReadOnly Property LinkCategoryID() As Long
            Get
                Return ValueOf(Of Long)("LinkCategoryID")
            End Get
        End Property
        
        Public ReadOnly Property Title() As String
            Get
                Return ValueOf(Of String)("Title")
            End Get
        End Property
        
        Public ReadOnly Property Description() As String
            Get
                Return ValueOf(Of String)("Description")
            End Get
        End Property
        
        Public ReadOnly Property CustomOrder() As Short
            Get
                Return ValueOf(Of Short)("CustomOrder")
            End Get
        End Property
        
        Public ReadOnly Property Status() As Boolean
            Get
                Return ValueOf(Of Boolean)("Status")
            End Get
        End Property
    End Class
    
    Public Class LinkCategoriesRow
        Inherits LinkItemRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Public ReadOnly Property ParentID() As Long
            Get
                Return ValueOf(Of Long)("ParentID")
            End Get
        End Property
        
        Public ReadOnly Property LinkServiceID() As Long
            Get
                Return ValueOf(Of Long)("LinkServiceID")
            End Get
        End Property
    End Class
    
    Public Class LinksRow
        Inherits LinkItemRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Public ReadOnly Property URL() As String
            Get
                Return ValueOf(Of String)("URL")
            End Get
        End Property
        
        Public ReadOnly Property ThumbImage() As Byte()
            Get
                Return ValueOf(Of Byte())("ThumbImage")
            End Get
        End Property
        
        Public ReadOnly Property ThumbImageType() As String
            Get
                Return ValueOf(Of String)("ThumbImageType")
            End Get
        End Property
    End Class
End Class
