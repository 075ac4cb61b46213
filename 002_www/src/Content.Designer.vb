'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Content"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class Content
    Inherits Global.System.Data.DataSet
    
    Private tableContentServices As ContentServicesDataTable
    
    Private tableContentCategories As ContentCategoriesDataTable
    
    Private tableContents As ContentsDataTable
    
    Private tableContentAttachments As ContentAttachmentsDataTable
    
    Private tableFiles As FilesDataTable
    
    Private tableContentAttachments2 As ContentAttachments2DataTable
    
    Private relationFK_GARREBEX_ContentCategories_GARREBEX_ContentCategories As Global.System.Data.DataRelation
    
    Private relationFK_GARREBEX_ContentCategories_GARREBEX_ContentServices1 As Global.System.Data.DataRelation
    
    Private relationFK_GARREBEX_Contents_GARREBEX_ContentCategories As Global.System.Data.DataRelation
    
    Private relationFK_GARREBEX_ContentAttachments_GARREBEX_Contents As Global.System.Data.DataRelation
    
    Private relationFK_GARREBEX_Files_GARREBEX_ContentAttachments As Global.System.Data.DataRelation
    
    Private relationFK_GARREBEX_Files_GARREBEX_ContentAttachments1 As Global.System.Data.DataRelation
    
    Private relationFK_GARREBEX_ContentAttachments_GARREBEX_Contents1 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ContentServices")) Is Nothing) Then
                MyBase.Tables.Add(New ContentServicesDataTable(ds.Tables("ContentServices")))
            End If
            If (Not (ds.Tables("ContentCategories")) Is Nothing) Then
                MyBase.Tables.Add(New ContentCategoriesDataTable(ds.Tables("ContentCategories")))
            End If
            If (Not (ds.Tables("Contents")) Is Nothing) Then
                MyBase.Tables.Add(New ContentsDataTable(ds.Tables("Contents")))
            End If
            If (Not (ds.Tables("ContentAttachments")) Is Nothing) Then
                MyBase.Tables.Add(New ContentAttachmentsDataTable(ds.Tables("ContentAttachments")))
            End If
            If (Not (ds.Tables("Files")) Is Nothing) Then
                MyBase.Tables.Add(New FilesDataTable(ds.Tables("Files")))
            End If
            If (Not (ds.Tables("ContentAttachments2")) Is Nothing) Then
                MyBase.Tables.Add(New ContentAttachments2DataTable(ds.Tables("ContentAttachments2")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContentServices() As ContentServicesDataTable
        Get
            Return Me.tableContentServices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContentCategories() As ContentCategoriesDataTable
        Get
            Return Me.tableContentCategories
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contents() As ContentsDataTable
        Get
            Return Me.tableContents
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContentAttachments() As ContentAttachmentsDataTable
        Get
            Return Me.tableContentAttachments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Files() As FilesDataTable
        Get
            Return Me.tableFiles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContentAttachments2() As ContentAttachments2DataTable
        Get
            Return Me.tableContentAttachments2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Content = CType(MyBase.Clone,Content)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("ContentServices")) Is Nothing) Then
                MyBase.Tables.Add(New ContentServicesDataTable(ds.Tables("ContentServices")))
            End If
            If (Not (ds.Tables("ContentCategories")) Is Nothing) Then
                MyBase.Tables.Add(New ContentCategoriesDataTable(ds.Tables("ContentCategories")))
            End If
            If (Not (ds.Tables("Contents")) Is Nothing) Then
                MyBase.Tables.Add(New ContentsDataTable(ds.Tables("Contents")))
            End If
            If (Not (ds.Tables("ContentAttachments")) Is Nothing) Then
                MyBase.Tables.Add(New ContentAttachmentsDataTable(ds.Tables("ContentAttachments")))
            End If
            If (Not (ds.Tables("Files")) Is Nothing) Then
                MyBase.Tables.Add(New FilesDataTable(ds.Tables("Files")))
            End If
            If (Not (ds.Tables("ContentAttachments2")) Is Nothing) Then
                MyBase.Tables.Add(New ContentAttachments2DataTable(ds.Tables("ContentAttachments2")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableContentServices = CType(MyBase.Tables("ContentServices"),ContentServicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContentServices) Is Nothing) Then
                Me.tableContentServices.InitVars
            End If
        End If
        Me.tableContentCategories = CType(MyBase.Tables("ContentCategories"),ContentCategoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContentCategories) Is Nothing) Then
                Me.tableContentCategories.InitVars
            End If
        End If
        Me.tableContents = CType(MyBase.Tables("Contents"),ContentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContents) Is Nothing) Then
                Me.tableContents.InitVars
            End If
        End If
        Me.tableContentAttachments = CType(MyBase.Tables("ContentAttachments"),ContentAttachmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContentAttachments) Is Nothing) Then
                Me.tableContentAttachments.InitVars
            End If
        End If
        Me.tableFiles = CType(MyBase.Tables("Files"),FilesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFiles) Is Nothing) Then
                Me.tableFiles.InitVars
            End If
        End If
        Me.tableContentAttachments2 = CType(MyBase.Tables("ContentAttachments2"),ContentAttachments2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableContentAttachments2) Is Nothing) Then
                Me.tableContentAttachments2.InitVars
            End If
        End If
        Me.relationFK_GARREBEX_ContentCategories_GARREBEX_ContentCategories = Me.Relations("FK_GARREBEX_ContentCategories_GARREBEX_ContentCategories")
        Me.relationFK_GARREBEX_ContentCategories_GARREBEX_ContentServices1 = Me.Relations("FK_GARREBEX_ContentCategories_GARREBEX_ContentServices1")
        Me.relationFK_GARREBEX_Contents_GARREBEX_ContentCategories = Me.Relations("FK_GARREBEX_Contents_GARREBEX_ContentCategories")
        Me.relationFK_GARREBEX_ContentAttachments_GARREBEX_Contents = Me.Relations("FK_GARREBEX_ContentAttachments_GARREBEX_Contents")
        Me.relationFK_GARREBEX_Files_GARREBEX_ContentAttachments = Me.Relations("FK_GARREBEX_Files_GARREBEX_ContentAttachments")
        Me.relationFK_GARREBEX_Files_GARREBEX_ContentAttachments1 = Me.Relations("FK_GARREBEX_Files_GARREBEX_ContentAttachments1")
        Me.relationFK_GARREBEX_ContentAttachments_GARREBEX_Contents1 = Me.Relations("FK_GARREBEX_ContentAttachments_GARREBEX_Contents1")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Content"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Content.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableContentServices = New ContentServicesDataTable
        MyBase.Tables.Add(Me.tableContentServices)
        Me.tableContentCategories = New ContentCategoriesDataTable
        MyBase.Tables.Add(Me.tableContentCategories)
        Me.tableContents = New ContentsDataTable
        MyBase.Tables.Add(Me.tableContents)
        Me.tableContentAttachments = New ContentAttachmentsDataTable
        MyBase.Tables.Add(Me.tableContentAttachments)
        Me.tableFiles = New FilesDataTable
        MyBase.Tables.Add(Me.tableFiles)
        Me.tableContentAttachments2 = New ContentAttachments2DataTable
        MyBase.Tables.Add(Me.tableContentAttachments2)
        Me.relationFK_GARREBEX_ContentCategories_GARREBEX_ContentCategories = New Global.System.Data.DataRelation("FK_GARREBEX_ContentCategories_GARREBEX_ContentCategories", New Global.System.Data.DataColumn() {Me.tableContentCategories.ContentCategoryIDColumn}, New Global.System.Data.DataColumn() {Me.tableContentCategories.ParentIDColumn}, false)
        Me.Relations.Add(Me.relationFK_GARREBEX_ContentCategories_GARREBEX_ContentCategories)
        Me.relationFK_GARREBEX_ContentCategories_GARREBEX_ContentServices1 = New Global.System.Data.DataRelation("FK_GARREBEX_ContentCategories_GARREBEX_ContentServices1", New Global.System.Data.DataColumn() {Me.tableContentServices.ContentServiceIDColumn}, New Global.System.Data.DataColumn() {Me.tableContentCategories.ContentServiceIDColumn}, false)
        Me.Relations.Add(Me.relationFK_GARREBEX_ContentCategories_GARREBEX_ContentServices1)
        Me.relationFK_GARREBEX_Contents_GARREBEX_ContentCategories = New Global.System.Data.DataRelation("FK_GARREBEX_Contents_GARREBEX_ContentCategories", New Global.System.Data.DataColumn() {Me.tableContentCategories.ContentCategoryIDColumn}, New Global.System.Data.DataColumn() {Me.tableContents.ContentCategoryIDColumn}, false)
        Me.Relations.Add(Me.relationFK_GARREBEX_Contents_GARREBEX_ContentCategories)
        Me.relationFK_GARREBEX_ContentAttachments_GARREBEX_Contents = New Global.System.Data.DataRelation("FK_GARREBEX_ContentAttachments_GARREBEX_Contents", New Global.System.Data.DataColumn() {Me.tableContents.ContentIDColumn}, New Global.System.Data.DataColumn() {Me.tableContentAttachments.ContentIDColumn}, false)
        Me.Relations.Add(Me.relationFK_GARREBEX_ContentAttachments_GARREBEX_Contents)
        Me.relationFK_GARREBEX_Files_GARREBEX_ContentAttachments = New Global.System.Data.DataRelation("FK_GARREBEX_Files_GARREBEX_ContentAttachments", New Global.System.Data.DataColumn() {Me.tableContentAttachments.ContentAttachmentIDColumn}, New Global.System.Data.DataColumn() {Me.tableFiles.ContentAttachmentIDColumn}, false)
        Me.Relations.Add(Me.relationFK_GARREBEX_Files_GARREBEX_ContentAttachments)
        Me.relationFK_GARREBEX_Files_GARREBEX_ContentAttachments1 = New Global.System.Data.DataRelation("FK_GARREBEX_Files_GARREBEX_ContentAttachments1", New Global.System.Data.DataColumn() {Me.tableContentAttachments2.ContentAttachmentIDColumn}, New Global.System.Data.DataColumn() {Me.tableFiles.ContentAttachmentIDColumn}, false)
        Me.Relations.Add(Me.relationFK_GARREBEX_Files_GARREBEX_ContentAttachments1)
        Me.relationFK_GARREBEX_ContentAttachments_GARREBEX_Contents1 = New Global.System.Data.DataRelation("FK_GARREBEX_ContentAttachments_GARREBEX_Contents1", New Global.System.Data.DataColumn() {Me.tableContents.ContentIDColumn}, New Global.System.Data.DataColumn() {Me.tableContentAttachments2.ContentIDColumn}, false)
        Me.Relations.Add(Me.relationFK_GARREBEX_ContentAttachments_GARREBEX_Contents1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContentServices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContentCategories() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContents() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContentAttachments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFiles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContentAttachments2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Content = New Content
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub ContentServicesRowChangeEventHandler(ByVal sender As Object, ByVal e As ContentServicesRowChangeEvent)
    
    Public Delegate Sub ContentCategoriesRowChangeEventHandler(ByVal sender As Object, ByVal e As ContentCategoriesRowChangeEvent)
    
    Public Delegate Sub ContentsRowChangeEventHandler(ByVal sender As Object, ByVal e As ContentsRowChangeEvent)
    
    Public Delegate Sub ContentAttachmentsRowChangeEventHandler(ByVal sender As Object, ByVal e As ContentAttachmentsRowChangeEvent)
    
    Public Delegate Sub FilesRowChangeEventHandler(ByVal sender As Object, ByVal e As FilesRowChangeEvent)
    
    Public Delegate Sub ContentAttachments2RowChangeEventHandler(ByVal sender As Object, ByVal e As ContentAttachments2RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentServicesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContentServicesRow)
        
        Private columnContentServiceID As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnOwnerSignature As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnCustomOrder As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ContentServices"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentServiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentServiceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnerSignatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerSignature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContentServicesRow
            Get
                Return CType(Me.Rows(index),ContentServicesRow)
            End Get
        End Property
        
        Public Event ContentServicesRowChanging As ContentServicesRowChangeEventHandler
        
        Public Event ContentServicesRowChanged As ContentServicesRowChangeEventHandler
        
        Public Event ContentServicesRowDeleting As ContentServicesRowChangeEventHandler
        
        Public Event ContentServicesRowDeleted As ContentServicesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContentServicesRow(ByVal row As ContentServicesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContentServicesRow(ByVal Title As String, ByVal OwnerSignature As String, ByVal Status As Boolean, ByVal CustomOrder As Short, ByVal UserID As Long) As ContentServicesRow
            Dim rowContentServicesRow As ContentServicesRow = CType(Me.NewRow,ContentServicesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Title, OwnerSignature, Status, CustomOrder, UserID}
            rowContentServicesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContentServicesRow)
            Return rowContentServicesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContentServiceID(ByVal ContentServiceID As Long) As ContentServicesRow
            Return CType(Me.Rows.Find(New Object() {ContentServiceID}),ContentServicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContentServicesDataTable = CType(MyBase.Clone,ContentServicesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContentServicesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContentServiceID = MyBase.Columns("ContentServiceID")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnOwnerSignature = MyBase.Columns("OwnerSignature")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnCustomOrder = MyBase.Columns("CustomOrder")
            Me.columnUserID = MyBase.Columns("UserID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnContentServiceID = New Global.System.Data.DataColumn("ContentServiceID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentServiceID)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnOwnerSignature = New Global.System.Data.DataColumn("OwnerSignature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerSignature)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnCustomOrder = New Global.System.Data.DataColumn("CustomOrder", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomOrder)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContentServiceID}, true))
            Me.columnContentServiceID.AutoIncrement = true
            Me.columnContentServiceID.AutoIncrementSeed = -1
            Me.columnContentServiceID.AutoIncrementStep = -1
            Me.columnContentServiceID.AllowDBNull = false
            Me.columnContentServiceID.ReadOnly = true
            Me.columnContentServiceID.Unique = true
            Me.columnTitle.MaxLength = 50
            Me.columnOwnerSignature.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContentServicesRow() As ContentServicesRow
            Return CType(Me.NewRow,ContentServicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContentServicesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContentServicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContentServicesRowChangedEvent) Is Nothing) Then
                RaiseEvent ContentServicesRowChanged(Me, New ContentServicesRowChangeEvent(CType(e.Row,ContentServicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContentServicesRowChangingEvent) Is Nothing) Then
                RaiseEvent ContentServicesRowChanging(Me, New ContentServicesRowChangeEvent(CType(e.Row,ContentServicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContentServicesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ContentServicesRowDeleted(Me, New ContentServicesRowChangeEvent(CType(e.Row,ContentServicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContentServicesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ContentServicesRowDeleting(Me, New ContentServicesRowChangeEvent(CType(e.Row,ContentServicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContentServicesRow(ByVal row As ContentServicesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Content = New Content
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ContentServicesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentCategoriesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContentCategoriesRow)
        
        Private columnContentCategoryID As Global.System.Data.DataColumn
        
        Private columnContentServiceID As Global.System.Data.DataColumn
        
        Private columnParentID As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnURL As Global.System.Data.DataColumn
        
        Private columnVisitCounter As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnCustomOrder As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ContentCategories"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentCategoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentServiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentServiceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitCounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContentCategoriesRow
            Get
                Return CType(Me.Rows(index),ContentCategoriesRow)
            End Get
        End Property
        
        Public Event ContentCategoriesRowChanging As ContentCategoriesRowChangeEventHandler
        
        Public Event ContentCategoriesRowChanged As ContentCategoriesRowChangeEventHandler
        
        Public Event ContentCategoriesRowDeleting As ContentCategoriesRowChangeEventHandler
        
        Public Event ContentCategoriesRowDeleted As ContentCategoriesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContentCategoriesRow(ByVal row As ContentCategoriesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContentCategoriesRow(ByVal parentContentServicesRowByFK_GARREBEX_ContentCategories_GARREBEX_ContentServices1 As ContentServicesRow, ByVal parentContentCategoriesRowByFK_GARREBEX_ContentCategories_GARREBEX_ContentCategories As ContentCategoriesRow, ByVal Title As String, ByVal URL As String, ByVal VisitCounter As Long, ByVal Status As Boolean, ByVal CustomOrder As Short, ByVal UserID As Long) As ContentCategoriesRow
            Dim rowContentCategoriesRow As ContentCategoriesRow = CType(Me.NewRow,ContentCategoriesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Title, URL, VisitCounter, Status, CustomOrder, UserID}
            If (Not (parentContentServicesRowByFK_GARREBEX_ContentCategories_GARREBEX_ContentServices1) Is Nothing) Then
                columnValuesArray(1) = parentContentServicesRowByFK_GARREBEX_ContentCategories_GARREBEX_ContentServices1(0)
            End If
            If (Not (parentContentCategoriesRowByFK_GARREBEX_ContentCategories_GARREBEX_ContentCategories) Is Nothing) Then
                columnValuesArray(2) = parentContentCategoriesRowByFK_GARREBEX_ContentCategories_GARREBEX_ContentCategories(0)
            End If
            rowContentCategoriesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContentCategoriesRow)
            Return rowContentCategoriesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContentCategoryID(ByVal ContentCategoryID As Long) As ContentCategoriesRow
            Return CType(Me.Rows.Find(New Object() {ContentCategoryID}),ContentCategoriesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContentCategoriesDataTable = CType(MyBase.Clone,ContentCategoriesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContentCategoriesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContentCategoryID = MyBase.Columns("ContentCategoryID")
            Me.columnContentServiceID = MyBase.Columns("ContentServiceID")
            Me.columnParentID = MyBase.Columns("ParentID")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnURL = MyBase.Columns("URL")
            Me.columnVisitCounter = MyBase.Columns("VisitCounter")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnCustomOrder = MyBase.Columns("CustomOrder")
            Me.columnUserID = MyBase.Columns("UserID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnContentCategoryID = New Global.System.Data.DataColumn("ContentCategoryID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentCategoryID)
            Me.columnContentServiceID = New Global.System.Data.DataColumn("ContentServiceID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentServiceID)
            Me.columnParentID = New Global.System.Data.DataColumn("ParentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentID)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnURL = New Global.System.Data.DataColumn("URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL)
            Me.columnVisitCounter = New Global.System.Data.DataColumn("VisitCounter", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitCounter)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnCustomOrder = New Global.System.Data.DataColumn("CustomOrder", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomOrder)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContentCategoryID}, true))
            Me.columnContentCategoryID.AutoIncrement = true
            Me.columnContentCategoryID.AutoIncrementSeed = -1
            Me.columnContentCategoryID.AutoIncrementStep = -1
            Me.columnContentCategoryID.AllowDBNull = false
            Me.columnContentCategoryID.ReadOnly = true
            Me.columnContentCategoryID.Unique = true
            Me.columnTitle.MaxLength = 50
            Me.columnURL.MaxLength = 1000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContentCategoriesRow() As ContentCategoriesRow
            Return CType(Me.NewRow,ContentCategoriesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContentCategoriesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContentCategoriesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContentCategoriesRowChangedEvent) Is Nothing) Then
                RaiseEvent ContentCategoriesRowChanged(Me, New ContentCategoriesRowChangeEvent(CType(e.Row,ContentCategoriesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContentCategoriesRowChangingEvent) Is Nothing) Then
                RaiseEvent ContentCategoriesRowChanging(Me, New ContentCategoriesRowChangeEvent(CType(e.Row,ContentCategoriesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContentCategoriesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ContentCategoriesRowDeleted(Me, New ContentCategoriesRowChangeEvent(CType(e.Row,ContentCategoriesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContentCategoriesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ContentCategoriesRowDeleting(Me, New ContentCategoriesRowChangeEvent(CType(e.Row,ContentCategoriesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContentCategoriesRow(ByVal row As ContentCategoriesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Content = New Content
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ContentCategoriesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContentsRow)
        
        Private columnContentID As Global.System.Data.DataColumn
        
        Private columnContentCategoryID As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnDetail As Global.System.Data.DataColumn
        
        Private columnCreationDate As Global.System.Data.DataColumn
        
        Private columnPublishDate As Global.System.Data.DataColumn
        
        Private columnArchiveDate As Global.System.Data.DataColumn
        
        Private columnCustomOrder As Global.System.Data.DataColumn
        
        Private columnVisitCounter As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnArchived As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Contents"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentCategoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PublishDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPublishDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArchiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArchiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitCounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArchivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArchived
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContentsRow
            Get
                Return CType(Me.Rows(index),ContentsRow)
            End Get
        End Property
        
        Public Event ContentsRowChanging As ContentsRowChangeEventHandler
        
        Public Event ContentsRowChanged As ContentsRowChangeEventHandler
        
        Public Event ContentsRowDeleting As ContentsRowChangeEventHandler
        
        Public Event ContentsRowDeleted As ContentsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContentsRow(ByVal row As ContentsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContentsRow(ByVal parentContentCategoriesRowByFK_GARREBEX_Contents_GARREBEX_ContentCategories As ContentCategoriesRow, ByVal Title As String, ByVal Detail As String, ByVal CreationDate As Date, ByVal PublishDate As Date, ByVal ArchiveDate As Date, ByVal CustomOrder As Short, ByVal VisitCounter As Long, ByVal UserID As Long, ByVal Archived As Boolean, ByVal Status As Boolean) As ContentsRow
            Dim rowContentsRow As ContentsRow = CType(Me.NewRow,ContentsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status}
            If (Not (parentContentCategoriesRowByFK_GARREBEX_Contents_GARREBEX_ContentCategories) Is Nothing) Then
                columnValuesArray(1) = parentContentCategoriesRowByFK_GARREBEX_Contents_GARREBEX_ContentCategories(0)
            End If
            rowContentsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContentsRow)
            Return rowContentsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContentID(ByVal ContentID As Long) As ContentsRow
            Return CType(Me.Rows.Find(New Object() {ContentID}),ContentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContentsDataTable = CType(MyBase.Clone,ContentsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContentsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContentID = MyBase.Columns("ContentID")
            Me.columnContentCategoryID = MyBase.Columns("ContentCategoryID")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnDetail = MyBase.Columns("Detail")
            Me.columnCreationDate = MyBase.Columns("CreationDate")
            Me.columnPublishDate = MyBase.Columns("PublishDate")
            Me.columnArchiveDate = MyBase.Columns("ArchiveDate")
            Me.columnCustomOrder = MyBase.Columns("CustomOrder")
            Me.columnVisitCounter = MyBase.Columns("VisitCounter")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnArchived = MyBase.Columns("Archived")
            Me.columnStatus = MyBase.Columns("Status")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnContentID = New Global.System.Data.DataColumn("ContentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentID)
            Me.columnContentCategoryID = New Global.System.Data.DataColumn("ContentCategoryID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentCategoryID)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnDetail = New Global.System.Data.DataColumn("Detail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetail)
            Me.columnCreationDate = New Global.System.Data.DataColumn("CreationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreationDate)
            Me.columnPublishDate = New Global.System.Data.DataColumn("PublishDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPublishDate)
            Me.columnArchiveDate = New Global.System.Data.DataColumn("ArchiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchiveDate)
            Me.columnCustomOrder = New Global.System.Data.DataColumn("CustomOrder", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomOrder)
            Me.columnVisitCounter = New Global.System.Data.DataColumn("VisitCounter", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitCounter)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnArchived = New Global.System.Data.DataColumn("Archived", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchived)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContentID}, true))
            Me.columnContentID.AutoIncrement = true
            Me.columnContentID.AutoIncrementSeed = -1
            Me.columnContentID.AutoIncrementStep = -1
            Me.columnContentID.AllowDBNull = false
            Me.columnContentID.ReadOnly = true
            Me.columnContentID.Unique = true
            Me.columnTitle.MaxLength = 500
            Me.columnDetail.MaxLength = Integer.MaxValue
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContentsRow() As ContentsRow
            Return CType(Me.NewRow,ContentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContentsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContentsRowChangedEvent) Is Nothing) Then
                RaiseEvent ContentsRowChanged(Me, New ContentsRowChangeEvent(CType(e.Row,ContentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContentsRowChangingEvent) Is Nothing) Then
                RaiseEvent ContentsRowChanging(Me, New ContentsRowChangeEvent(CType(e.Row,ContentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContentsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ContentsRowDeleted(Me, New ContentsRowChangeEvent(CType(e.Row,ContentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContentsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ContentsRowDeleting(Me, New ContentsRowChangeEvent(CType(e.Row,ContentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContentsRow(ByVal row As ContentsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Content = New Content
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ContentsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentAttachmentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContentAttachmentsRow)
        
        Private columnContentAttachmentID As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnContentID As Global.System.Data.DataColumn
        
        Private columnAttachmentFileURL As Global.System.Data.DataColumn
        
        Private columnVisitCounter As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnCustomOrder As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnIsDefault As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ContentAttachments"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentAttachmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentAttachmentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AttachmentFileURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttachmentFileURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitCounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContentAttachmentsRow
            Get
                Return CType(Me.Rows(index),ContentAttachmentsRow)
            End Get
        End Property
        
        Public Event ContentAttachmentsRowChanging As ContentAttachmentsRowChangeEventHandler
        
        Public Event ContentAttachmentsRowChanged As ContentAttachmentsRowChangeEventHandler
        
        Public Event ContentAttachmentsRowDeleting As ContentAttachmentsRowChangeEventHandler
        
        Public Event ContentAttachmentsRowDeleted As ContentAttachmentsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContentAttachmentsRow(ByVal row As ContentAttachmentsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContentAttachmentsRow(ByVal Title As String, ByVal Description As String, ByVal parentContentsRowByFK_GARREBEX_ContentAttachments_GARREBEX_Contents As ContentsRow, ByVal AttachmentFileURL As String, ByVal VisitCounter As Long, ByVal UserID As Long, ByVal CustomOrder As Short, ByVal Status As Boolean, ByVal IsDefault As Boolean) As ContentAttachmentsRow
            Dim rowContentAttachmentsRow As ContentAttachmentsRow = CType(Me.NewRow,ContentAttachmentsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Title, Description, Nothing, AttachmentFileURL, VisitCounter, UserID, CustomOrder, Status, IsDefault}
            If (Not (parentContentsRowByFK_GARREBEX_ContentAttachments_GARREBEX_Contents) Is Nothing) Then
                columnValuesArray(3) = parentContentsRowByFK_GARREBEX_ContentAttachments_GARREBEX_Contents(0)
            End If
            rowContentAttachmentsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContentAttachmentsRow)
            Return rowContentAttachmentsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContentAttachmentID(ByVal ContentAttachmentID As Long) As ContentAttachmentsRow
            Return CType(Me.Rows.Find(New Object() {ContentAttachmentID}),ContentAttachmentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContentAttachmentsDataTable = CType(MyBase.Clone,ContentAttachmentsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContentAttachmentsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContentAttachmentID = MyBase.Columns("ContentAttachmentID")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnContentID = MyBase.Columns("ContentID")
            Me.columnAttachmentFileURL = MyBase.Columns("AttachmentFileURL")
            Me.columnVisitCounter = MyBase.Columns("VisitCounter")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnCustomOrder = MyBase.Columns("CustomOrder")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnIsDefault = MyBase.Columns("IsDefault")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnContentAttachmentID = New Global.System.Data.DataColumn("ContentAttachmentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentAttachmentID)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnContentID = New Global.System.Data.DataColumn("ContentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentID)
            Me.columnAttachmentFileURL = New Global.System.Data.DataColumn("AttachmentFileURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachmentFileURL)
            Me.columnVisitCounter = New Global.System.Data.DataColumn("VisitCounter", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitCounter)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnCustomOrder = New Global.System.Data.DataColumn("CustomOrder", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomOrder)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnIsDefault = New Global.System.Data.DataColumn("IsDefault", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDefault)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContentAttachmentID}, true))
            Me.columnContentAttachmentID.AutoIncrement = true
            Me.columnContentAttachmentID.AutoIncrementSeed = -1
            Me.columnContentAttachmentID.AutoIncrementStep = -1
            Me.columnContentAttachmentID.AllowDBNull = false
            Me.columnContentAttachmentID.ReadOnly = true
            Me.columnContentAttachmentID.Unique = true
            Me.columnTitle.MaxLength = 50
            Me.columnDescription.MaxLength = Integer.MaxValue
            Me.columnAttachmentFileURL.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContentAttachmentsRow() As ContentAttachmentsRow
            Return CType(Me.NewRow,ContentAttachmentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContentAttachmentsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContentAttachmentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContentAttachmentsRowChangedEvent) Is Nothing) Then
                RaiseEvent ContentAttachmentsRowChanged(Me, New ContentAttachmentsRowChangeEvent(CType(e.Row,ContentAttachmentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContentAttachmentsRowChangingEvent) Is Nothing) Then
                RaiseEvent ContentAttachmentsRowChanging(Me, New ContentAttachmentsRowChangeEvent(CType(e.Row,ContentAttachmentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContentAttachmentsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ContentAttachmentsRowDeleted(Me, New ContentAttachmentsRowChangeEvent(CType(e.Row,ContentAttachmentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContentAttachmentsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ContentAttachmentsRowDeleting(Me, New ContentAttachmentsRowChangeEvent(CType(e.Row,ContentAttachmentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContentAttachmentsRow(ByVal row As ContentAttachmentsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Content = New Content
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ContentAttachmentsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FilesDataTable
        Inherits Global.System.Data.TypedTableBase(Of FilesRow)
        
        Private columnFileID As Global.System.Data.DataColumn
        
        Private columnContentAttachmentID As Global.System.Data.DataColumn
        
        Private columnFileContent As Global.System.Data.DataColumn
        
        Private columnFileFormat As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Files"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentAttachmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentAttachmentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FileContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileContent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FileFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FilesRow
            Get
                Return CType(Me.Rows(index),FilesRow)
            End Get
        End Property
        
        Public Event FilesRowChanging As FilesRowChangeEventHandler
        
        Public Event FilesRowChanged As FilesRowChangeEventHandler
        
        Public Event FilesRowDeleting As FilesRowChangeEventHandler
        
        Public Event FilesRowDeleted As FilesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFilesRow(ByVal row As FilesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFilesRow(ByVal parentContentAttachmentsRowByFK_GARREBEX_Files_GARREBEX_ContentAttachments As ContentAttachmentsRow, ByVal FileContent() As Byte, ByVal FileFormat As String) As FilesRow
            Dim rowFilesRow As FilesRow = CType(Me.NewRow,FilesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, FileContent, FileFormat}
            If (Not (parentContentAttachmentsRowByFK_GARREBEX_Files_GARREBEX_ContentAttachments) Is Nothing) Then
                columnValuesArray(1) = parentContentAttachmentsRowByFK_GARREBEX_Files_GARREBEX_ContentAttachments(0)
            End If
            rowFilesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFilesRow)
            Return rowFilesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFileID(ByVal FileID As Long) As FilesRow
            Return CType(Me.Rows.Find(New Object() {FileID}),FilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FilesDataTable = CType(MyBase.Clone,FilesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FilesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFileID = MyBase.Columns("FileID")
            Me.columnContentAttachmentID = MyBase.Columns("ContentAttachmentID")
            Me.columnFileContent = MyBase.Columns("FileContent")
            Me.columnFileFormat = MyBase.Columns("FileFormat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFileID = New Global.System.Data.DataColumn("FileID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileID)
            Me.columnContentAttachmentID = New Global.System.Data.DataColumn("ContentAttachmentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentAttachmentID)
            Me.columnFileContent = New Global.System.Data.DataColumn("FileContent", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileContent)
            Me.columnFileFormat = New Global.System.Data.DataColumn("FileFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileFormat)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFileID}, true))
            Me.columnFileID.AutoIncrement = true
            Me.columnFileID.AutoIncrementSeed = -1
            Me.columnFileID.AutoIncrementStep = -1
            Me.columnFileID.AllowDBNull = false
            Me.columnFileID.ReadOnly = true
            Me.columnFileID.Unique = true
            Me.columnFileFormat.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFilesRow() As FilesRow
            Return CType(Me.NewRow,FilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FilesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FilesRowChangedEvent) Is Nothing) Then
                RaiseEvent FilesRowChanged(Me, New FilesRowChangeEvent(CType(e.Row,FilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FilesRowChangingEvent) Is Nothing) Then
                RaiseEvent FilesRowChanging(Me, New FilesRowChangeEvent(CType(e.Row,FilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FilesRowDeletedEvent) Is Nothing) Then
                RaiseEvent FilesRowDeleted(Me, New FilesRowChangeEvent(CType(e.Row,FilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FilesRowDeletingEvent) Is Nothing) Then
                RaiseEvent FilesRowDeleting(Me, New FilesRowChangeEvent(CType(e.Row,FilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFilesRow(ByVal row As FilesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Content = New Content
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FilesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentAttachments2DataTable
        Inherits Global.System.Data.TypedTableBase(Of ContentAttachments2Row)
        
        Private columnContentAttachmentID As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnContentID As Global.System.Data.DataColumn
        
        Private columnAttachmentFileURL As Global.System.Data.DataColumn
        
        Private columnIsDefault As Global.System.Data.DataColumn
        
        Private columnVisitCounter As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnCustomOrder As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ContentAttachments2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentAttachmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentAttachmentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AttachmentFileURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttachmentFileURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitCounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContentAttachments2Row
            Get
                Return CType(Me.Rows(index),ContentAttachments2Row)
            End Get
        End Property
        
        Public Event ContentAttachments2RowChanging As ContentAttachments2RowChangeEventHandler
        
        Public Event ContentAttachments2RowChanged As ContentAttachments2RowChangeEventHandler
        
        Public Event ContentAttachments2RowDeleting As ContentAttachments2RowChangeEventHandler
        
        Public Event ContentAttachments2RowDeleted As ContentAttachments2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContentAttachments2Row(ByVal row As ContentAttachments2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContentAttachments2Row(ByVal Title As String, ByVal Description As String, ByVal parentContentsRowByFK_GARREBEX_ContentAttachments_GARREBEX_Contents1 As ContentsRow, ByVal AttachmentFileURL As String, ByVal IsDefault As Boolean, ByVal VisitCounter As Long, ByVal UserID As Long, ByVal CustomOrder As Short, ByVal Status As Boolean) As ContentAttachments2Row
            Dim rowContentAttachments2Row As ContentAttachments2Row = CType(Me.NewRow,ContentAttachments2Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Title, Description, Nothing, AttachmentFileURL, IsDefault, VisitCounter, UserID, CustomOrder, Status}
            If (Not (parentContentsRowByFK_GARREBEX_ContentAttachments_GARREBEX_Contents1) Is Nothing) Then
                columnValuesArray(3) = parentContentsRowByFK_GARREBEX_ContentAttachments_GARREBEX_Contents1(0)
            End If
            rowContentAttachments2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowContentAttachments2Row)
            Return rowContentAttachments2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContentAttachmentID(ByVal ContentAttachmentID As Long) As ContentAttachments2Row
            Return CType(Me.Rows.Find(New Object() {ContentAttachmentID}),ContentAttachments2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContentAttachments2DataTable = CType(MyBase.Clone,ContentAttachments2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContentAttachments2DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContentAttachmentID = MyBase.Columns("ContentAttachmentID")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnContentID = MyBase.Columns("ContentID")
            Me.columnAttachmentFileURL = MyBase.Columns("AttachmentFileURL")
            Me.columnIsDefault = MyBase.Columns("IsDefault")
            Me.columnVisitCounter = MyBase.Columns("VisitCounter")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnCustomOrder = MyBase.Columns("CustomOrder")
            Me.columnStatus = MyBase.Columns("Status")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnContentAttachmentID = New Global.System.Data.DataColumn("ContentAttachmentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentAttachmentID)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnContentID = New Global.System.Data.DataColumn("ContentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentID)
            Me.columnAttachmentFileURL = New Global.System.Data.DataColumn("AttachmentFileURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachmentFileURL)
            Me.columnIsDefault = New Global.System.Data.DataColumn("IsDefault", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDefault)
            Me.columnVisitCounter = New Global.System.Data.DataColumn("VisitCounter", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitCounter)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnCustomOrder = New Global.System.Data.DataColumn("CustomOrder", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomOrder)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContentAttachmentID}, true))
            Me.columnContentAttachmentID.AutoIncrement = true
            Me.columnContentAttachmentID.AutoIncrementSeed = -1
            Me.columnContentAttachmentID.AutoIncrementStep = -1
            Me.columnContentAttachmentID.AllowDBNull = false
            Me.columnContentAttachmentID.ReadOnly = true
            Me.columnContentAttachmentID.Unique = true
            Me.columnTitle.MaxLength = 50
            Me.columnDescription.MaxLength = Integer.MaxValue
            Me.columnAttachmentFileURL.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContentAttachments2Row() As ContentAttachments2Row
            Return CType(Me.NewRow,ContentAttachments2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContentAttachments2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContentAttachments2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContentAttachments2RowChangedEvent) Is Nothing) Then
                RaiseEvent ContentAttachments2RowChanged(Me, New ContentAttachments2RowChangeEvent(CType(e.Row,ContentAttachments2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContentAttachments2RowChangingEvent) Is Nothing) Then
                RaiseEvent ContentAttachments2RowChanging(Me, New ContentAttachments2RowChangeEvent(CType(e.Row,ContentAttachments2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContentAttachments2RowDeletedEvent) Is Nothing) Then
                RaiseEvent ContentAttachments2RowDeleted(Me, New ContentAttachments2RowChangeEvent(CType(e.Row,ContentAttachments2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContentAttachments2RowDeletingEvent) Is Nothing) Then
                RaiseEvent ContentAttachments2RowDeleting(Me, New ContentAttachments2RowChangeEvent(CType(e.Row,ContentAttachments2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContentAttachments2Row(ByVal row As ContentAttachments2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Content = New Content
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ContentAttachments2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentServicesRow
        Inherits Global.System.Data.DataRow
        
        Private tableContentServices As ContentServicesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContentServices = CType(Me.Table,ContentServicesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentServiceID() As Long
            Get
                Return CType(Me(Me.tableContentServices.ContentServiceIDColumn),Long)
            End Get
            Set
                Me(Me.tableContentServices.ContentServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                If Me.IsTitleNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableContentServices.TitleColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContentServices.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OwnerSignature() As String
            Get
                If Me.IsOwnerSignatureNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableContentServices.OwnerSignatureColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContentServices.OwnerSignatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Boolean
            Get
                If Me.IsStatusNull Then
                    Return false
                Else
                    Return CType(Me(Me.tableContentServices.StatusColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tableContentServices.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomOrder() As Short
            Get
                If Me.IsCustomOrderNull Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tableContentServices.CustomOrderColumn),Short)
                End If
            End Get
            Set
                Me(Me.tableContentServices.CustomOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserID() As Long
            Get
                If Me.IsUserIDNull Then
                    Return CType(0,Long)
                Else
                    Return CType(Me(Me.tableContentServices.UserIDColumn),Long)
                End If
            End Get
            Set
                Me(Me.tableContentServices.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableContentServices.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableContentServices.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOwnerSignatureNull() As Boolean
            Return Me.IsNull(Me.tableContentServices.OwnerSignatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOwnerSignatureNull()
            Me(Me.tableContentServices.OwnerSignatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableContentServices.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableContentServices.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomOrderNull() As Boolean
            Return Me.IsNull(Me.tableContentServices.CustomOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomOrderNull()
            Me(Me.tableContentServices.CustomOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserIDNull() As Boolean
            Return Me.IsNull(Me.tableContentServices.UserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserIDNull()
            Me(Me.tableContentServices.UserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetContentCategoriesRows() As ContentCategoriesRow()
            If (Me.Table.ChildRelations("FK_GARREBEX_ContentCategories_GARREBEX_ContentServices1") Is Nothing) Then
                Return New ContentCategoriesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_GARREBEX_ContentCategories_GARREBEX_ContentServices1")),ContentCategoriesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentCategoriesRow
        Inherits Global.System.Data.DataRow
        
        Private tableContentCategories As ContentCategoriesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContentCategories = CType(Me.Table,ContentCategoriesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentCategoryID() As Long
            Get
                Return CType(Me(Me.tableContentCategories.ContentCategoryIDColumn),Long)
            End Get
            Set
                Me(Me.tableContentCategories.ContentCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentServiceID() As Long
            Get
                If Me.IsContentServiceIDNull Then
                    Return CType(0,Long)
                Else
                    Return CType(Me(Me.tableContentCategories.ContentServiceIDColumn),Long)
                End If
            End Get
            Set
                Me(Me.tableContentCategories.ContentServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParentID() As Long
            Get
                If Me.IsParentIDNull Then
                    Return CType(0,Long)
                Else
                    Return CType(Me(Me.tableContentCategories.ParentIDColumn),Long)
                End If
            End Get
            Set
                Me(Me.tableContentCategories.ParentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                If Me.IsTitleNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableContentCategories.TitleColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContentCategories.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property URL() As String
            Get
                If Me.IsURLNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableContentCategories.URLColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContentCategories.URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitCounter() As Long
            Get
                If Me.IsVisitCounterNull Then
                    Return CType(0,Long)
                Else
                    Return CType(Me(Me.tableContentCategories.VisitCounterColumn),Long)
                End If
            End Get
            Set
                Me(Me.tableContentCategories.VisitCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Boolean
            Get
                If Me.IsStatusNull Then
                    Return false
                Else
                    Return CType(Me(Me.tableContentCategories.StatusColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tableContentCategories.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomOrder() As Short
            Get
                If Me.IsCustomOrderNull Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tableContentCategories.CustomOrderColumn),Short)
                End If
            End Get
            Set
                Me(Me.tableContentCategories.CustomOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserID() As Long
            Get
                If Me.IsUserIDNull Then
                    Return CType(0,Long)
                Else
                    Return CType(Me(Me.tableContentCategories.UserIDColumn),Long)
                End If
            End Get
            Set
                Me(Me.tableContentCategories.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentCategoriesRowParent() As ContentCategoriesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_GARREBEX_ContentCategories_GARREBEX_ContentCategories")),ContentCategoriesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_GARREBEX_ContentCategories_GARREBEX_ContentCategories"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentServicesRow() As ContentServicesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_GARREBEX_ContentCategories_GARREBEX_ContentServices1")),ContentServicesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_GARREBEX_ContentCategories_GARREBEX_ContentServices1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContentServiceIDNull() As Boolean
            Return Me.IsNull(Me.tableContentCategories.ContentServiceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContentServiceIDNull()
            Me(Me.tableContentCategories.ContentServiceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParentIDNull() As Boolean
            Return Me.IsNull(Me.tableContentCategories.ParentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParentIDNull()
            Me(Me.tableContentCategories.ParentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableContentCategories.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableContentCategories.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsURLNull() As Boolean
            Return Me.IsNull(Me.tableContentCategories.URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetURLNull()
            Me(Me.tableContentCategories.URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitCounterNull() As Boolean
            Return Me.IsNull(Me.tableContentCategories.VisitCounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitCounterNull()
            Me(Me.tableContentCategories.VisitCounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableContentCategories.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableContentCategories.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomOrderNull() As Boolean
            Return Me.IsNull(Me.tableContentCategories.CustomOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomOrderNull()
            Me(Me.tableContentCategories.CustomOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserIDNull() As Boolean
            Return Me.IsNull(Me.tableContentCategories.UserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserIDNull()
            Me(Me.tableContentCategories.UserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetContentCategoriesRows() As ContentCategoriesRow()
            If (Me.Table.ChildRelations("FK_GARREBEX_ContentCategories_GARREBEX_ContentCategories") Is Nothing) Then
                Return New ContentCategoriesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_GARREBEX_ContentCategories_GARREBEX_ContentCategories")),ContentCategoriesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetContentsRows() As ContentsRow()
            If (Me.Table.ChildRelations("FK_GARREBEX_Contents_GARREBEX_ContentCategories") Is Nothing) Then
                Return New ContentsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_GARREBEX_Contents_GARREBEX_ContentCategories")),ContentsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableContents As ContentsDataTable
        
        Private Shared CreationDate_nullValue As Date = Global.System.DateTime.Parse("01/01/9999 00:00:00")
        
        Private Shared PublishDate_nullValue As Date = Global.System.DateTime.Parse("01/01/9999 00:00:00")
        
        Private Shared ArchiveDate_nullValue As Date = Global.System.DateTime.Parse("01/01/9999 00:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContents = CType(Me.Table,ContentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentID() As Long
            Get
                Return CType(Me(Me.tableContents.ContentIDColumn),Long)
            End Get
            Set
                Me(Me.tableContents.ContentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentCategoryID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableContents.ContentCategoryIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContentCategoryID' in table 'Contents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContents.ContentCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                If Me.IsTitleNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableContents.TitleColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContents.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Detail() As String
            Get
                If Me.IsDetailNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableContents.DetailColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContents.DetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreationDate() As Date
            Get
                If Me.IsCreationDateNull Then
                    Return ContentsRow.CreationDate_nullValue
                Else
                    Return CType(Me(Me.tableContents.CreationDateColumn),Date)
                End If
            End Get
            Set
                Me(Me.tableContents.CreationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PublishDate() As Date
            Get
                If Me.IsPublishDateNull Then
                    Return ContentsRow.PublishDate_nullValue
                Else
                    Return CType(Me(Me.tableContents.PublishDateColumn),Date)
                End If
            End Get
            Set
                Me(Me.tableContents.PublishDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArchiveDate() As Date
            Get
                If Me.IsArchiveDateNull Then
                    Return ContentsRow.ArchiveDate_nullValue
                Else
                    Return CType(Me(Me.tableContents.ArchiveDateColumn),Date)
                End If
            End Get
            Set
                Me(Me.tableContents.ArchiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomOrder() As Short
            Get
                Try 
                    Return CType(Me(Me.tableContents.CustomOrderColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomOrder' in table 'Contents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContents.CustomOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitCounter() As Long
            Get
                If Me.IsVisitCounterNull Then
                    Return CType(0,Long)
                Else
                    Return CType(Me(Me.tableContents.VisitCounterColumn),Long)
                End If
            End Get
            Set
                Me(Me.tableContents.VisitCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserID() As Long
            Get
                If Me.IsUserIDNull Then
                    Return CType(0,Long)
                Else
                    Return CType(Me(Me.tableContents.UserIDColumn),Long)
                End If
            End Get
            Set
                Me(Me.tableContents.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Archived() As Boolean
            Get
                If Me.IsArchivedNull Then
                    Return false
                Else
                    Return CType(Me(Me.tableContents.ArchivedColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tableContents.ArchivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Boolean
            Get
                If Me.IsStatusNull Then
                    Return false
                Else
                    Return CType(Me(Me.tableContents.StatusColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tableContents.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentCategoriesRow() As ContentCategoriesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_GARREBEX_Contents_GARREBEX_ContentCategories")),ContentCategoriesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_GARREBEX_Contents_GARREBEX_ContentCategories"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContentCategoryIDNull() As Boolean
            Return Me.IsNull(Me.tableContents.ContentCategoryIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContentCategoryIDNull()
            Me(Me.tableContents.ContentCategoryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableContents.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableContents.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailNull() As Boolean
            Return Me.IsNull(Me.tableContents.DetailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailNull()
            Me(Me.tableContents.DetailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreationDateNull() As Boolean
            Return Me.IsNull(Me.tableContents.CreationDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreationDateNull()
            Me(Me.tableContents.CreationDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPublishDateNull() As Boolean
            Return Me.IsNull(Me.tableContents.PublishDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPublishDateNull()
            Me(Me.tableContents.PublishDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArchiveDateNull() As Boolean
            Return Me.IsNull(Me.tableContents.ArchiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArchiveDateNull()
            Me(Me.tableContents.ArchiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomOrderNull() As Boolean
            Return Me.IsNull(Me.tableContents.CustomOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomOrderNull()
            Me(Me.tableContents.CustomOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitCounterNull() As Boolean
            Return Me.IsNull(Me.tableContents.VisitCounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitCounterNull()
            Me(Me.tableContents.VisitCounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserIDNull() As Boolean
            Return Me.IsNull(Me.tableContents.UserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserIDNull()
            Me(Me.tableContents.UserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArchivedNull() As Boolean
            Return Me.IsNull(Me.tableContents.ArchivedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArchivedNull()
            Me(Me.tableContents.ArchivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableContents.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableContents.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetContentAttachmentsRows() As ContentAttachmentsRow()
            If (Me.Table.ChildRelations("FK_GARREBEX_ContentAttachments_GARREBEX_Contents") Is Nothing) Then
                Return New ContentAttachmentsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_GARREBEX_ContentAttachments_GARREBEX_Contents")),ContentAttachmentsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetContentAttachments2Rows() As ContentAttachments2Row()
            If (Me.Table.ChildRelations("FK_GARREBEX_ContentAttachments_GARREBEX_Contents1") Is Nothing) Then
                Return New ContentAttachments2Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_GARREBEX_ContentAttachments_GARREBEX_Contents1")),ContentAttachments2Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentAttachmentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableContentAttachments As ContentAttachmentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContentAttachments = CType(Me.Table,ContentAttachmentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentAttachmentID() As Long
            Get
                Return CType(Me(Me.tableContentAttachments.ContentAttachmentIDColumn),Long)
            End Get
            Set
                Me(Me.tableContentAttachments.ContentAttachmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                If Me.IsTitleNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableContentAttachments.TitleColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContentAttachments.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                If Me.IsDescriptionNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableContentAttachments.DescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContentAttachments.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentID() As Long
            Get
                If Me.IsContentIDNull Then
                    Return CType(0,Long)
                Else
                    Return CType(Me(Me.tableContentAttachments.ContentIDColumn),Long)
                End If
            End Get
            Set
                Me(Me.tableContentAttachments.ContentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AttachmentFileURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableContentAttachments.AttachmentFileURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttachmentFileURL' in table 'ContentAttachments' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableContentAttachments.AttachmentFileURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitCounter() As Long
            Get
                Try 
                    Return CType(Me(Me.tableContentAttachments.VisitCounterColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitCounter' in table 'ContentAttachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContentAttachments.VisitCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserID() As Long
            Get
                If Me.IsUserIDNull Then
                    Return CType(0,Long)
                Else
                    Return CType(Me(Me.tableContentAttachments.UserIDColumn),Long)
                End If
            End Get
            Set
                Me(Me.tableContentAttachments.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomOrder() As Short
            Get
                If Me.IsCustomOrderNull Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tableContentAttachments.CustomOrderColumn),Short)
                End If
            End Get
            Set
                Me(Me.tableContentAttachments.CustomOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableContentAttachments.StatusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'ContentAttachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContentAttachments.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsDefault() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableContentAttachments.IsDefaultColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDefault' in table 'ContentAttachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContentAttachments.IsDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentsRow() As ContentsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_GARREBEX_ContentAttachments_GARREBEX_Contents")),ContentsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_GARREBEX_ContentAttachments_GARREBEX_Contents"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableContentAttachments.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableContentAttachments.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContentIDNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments.ContentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContentIDNull()
            Me(Me.tableContentAttachments.ContentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttachmentFileURLNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments.AttachmentFileURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttachmentFileURLNull()
            Me(Me.tableContentAttachments.AttachmentFileURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitCounterNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments.VisitCounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitCounterNull()
            Me(Me.tableContentAttachments.VisitCounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserIDNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments.UserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserIDNull()
            Me(Me.tableContentAttachments.UserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomOrderNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments.CustomOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomOrderNull()
            Me(Me.tableContentAttachments.CustomOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableContentAttachments.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsDefaultNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments.IsDefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsDefaultNull()
            Me(Me.tableContentAttachments.IsDefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFilesRows() As FilesRow()
            If (Me.Table.ChildRelations("FK_GARREBEX_Files_GARREBEX_ContentAttachments") Is Nothing) Then
                Return New FilesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_GARREBEX_Files_GARREBEX_ContentAttachments")),FilesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FilesRow
        Inherits Global.System.Data.DataRow
        
        Private tableFiles As FilesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFiles = CType(Me.Table,FilesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileID() As Long
            Get
                Return CType(Me(Me.tableFiles.FileIDColumn),Long)
            End Get
            Set
                Me(Me.tableFiles.FileIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentAttachmentID() As Long
            Get
                If Me.IsContentAttachmentIDNull Then
                    Return CType(0,Long)
                Else
                    Return CType(Me(Me.tableFiles.ContentAttachmentIDColumn),Long)
                End If
            End Get
            Set
                Me(Me.tableFiles.ContentAttachmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileContent() As Byte()
            Get
                If Me.IsFileContentNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFiles.FileContentColumn),Byte())
                End If
            End Get
            Set
                Me(Me.tableFiles.FileContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileFormat() As String
            Get
                If Me.IsFileFormatNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFiles.FileFormatColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFiles.FileFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentAttachmentsRow() As ContentAttachmentsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_GARREBEX_Files_GARREBEX_ContentAttachments")),ContentAttachmentsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_GARREBEX_Files_GARREBEX_ContentAttachments"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentAttachments2Row() As ContentAttachments2Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_GARREBEX_Files_GARREBEX_ContentAttachments1")),ContentAttachments2Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_GARREBEX_Files_GARREBEX_ContentAttachments1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContentAttachmentIDNull() As Boolean
            Return Me.IsNull(Me.tableFiles.ContentAttachmentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContentAttachmentIDNull()
            Me(Me.tableFiles.ContentAttachmentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileContentNull() As Boolean
            Return Me.IsNull(Me.tableFiles.FileContentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileContentNull()
            Me(Me.tableFiles.FileContentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileFormatNull() As Boolean
            Return Me.IsNull(Me.tableFiles.FileFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileFormatNull()
            Me(Me.tableFiles.FileFormatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentAttachments2Row
        Inherits Global.System.Data.DataRow
        
        Private tableContentAttachments2 As ContentAttachments2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContentAttachments2 = CType(Me.Table,ContentAttachments2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentAttachmentID() As Long
            Get
                Return CType(Me(Me.tableContentAttachments2.ContentAttachmentIDColumn),Long)
            End Get
            Set
                Me(Me.tableContentAttachments2.ContentAttachmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableContentAttachments2.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'ContentAttachments2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContentAttachments2.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableContentAttachments2.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'ContentAttachments2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContentAttachments2.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableContentAttachments2.ContentIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContentID' in table 'ContentAttachments2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContentAttachments2.ContentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AttachmentFileURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableContentAttachments2.AttachmentFileURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttachmentFileURL' in table 'ContentAttachments2' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableContentAttachments2.AttachmentFileURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsDefault() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableContentAttachments2.IsDefaultColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDefault' in table 'ContentAttachments2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContentAttachments2.IsDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitCounter() As Long
            Get
                Try 
                    Return CType(Me(Me.tableContentAttachments2.VisitCounterColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitCounter' in table 'ContentAttachments2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContentAttachments2.VisitCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableContentAttachments2.UserIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserID' in table 'ContentAttachments2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContentAttachments2.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomOrder() As Short
            Get
                Try 
                    Return CType(Me(Me.tableContentAttachments2.CustomOrderColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomOrder' in table 'ContentAttachments2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContentAttachments2.CustomOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableContentAttachments2.StatusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'ContentAttachments2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContentAttachments2.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentsRow() As ContentsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_GARREBEX_ContentAttachments_GARREBEX_Contents1")),ContentsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_GARREBEX_ContentAttachments_GARREBEX_Contents1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments2.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableContentAttachments2.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments2.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableContentAttachments2.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContentIDNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments2.ContentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContentIDNull()
            Me(Me.tableContentAttachments2.ContentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttachmentFileURLNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments2.AttachmentFileURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttachmentFileURLNull()
            Me(Me.tableContentAttachments2.AttachmentFileURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsDefaultNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments2.IsDefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsDefaultNull()
            Me(Me.tableContentAttachments2.IsDefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitCounterNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments2.VisitCounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitCounterNull()
            Me(Me.tableContentAttachments2.VisitCounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserIDNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments2.UserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserIDNull()
            Me(Me.tableContentAttachments2.UserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomOrderNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments2.CustomOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomOrderNull()
            Me(Me.tableContentAttachments2.CustomOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableContentAttachments2.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableContentAttachments2.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFilesRows() As FilesRow()
            If (Me.Table.ChildRelations("FK_GARREBEX_Files_GARREBEX_ContentAttachments1") Is Nothing) Then
                Return New FilesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_GARREBEX_Files_GARREBEX_ContentAttachments1")),FilesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentServicesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ContentServicesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ContentServicesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ContentServicesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentCategoriesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ContentCategoriesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ContentCategoriesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ContentCategoriesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ContentsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ContentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ContentsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentAttachmentsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ContentAttachmentsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ContentAttachmentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ContentAttachmentsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FilesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FilesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FilesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FilesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentAttachments2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ContentAttachments2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ContentAttachments2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ContentAttachments2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
