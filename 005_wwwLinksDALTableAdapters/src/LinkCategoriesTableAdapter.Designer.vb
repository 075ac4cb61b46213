
'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public Class LinkCategoriesTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "LinkCategories"
        tableMapping.ColumnMappings.Add("LinkCategoryID", "LinkCategoryID")
        tableMapping.ColumnMappings.Add("ParentID", "ParentID")
        tableMapping.ColumnMappings.Add("LinkServiceID", "LinkServiceID")
        tableMapping.ColumnMappings.Add("Title", "Title")
        tableMapping.ColumnMappings.Add("Description", "Description")
        tableMapping.ColumnMappings.Add("UserID", "UserID")
        tableMapping.ColumnMappings.Add("CustomOrder", "CustomOrder")
        tableMapping.ColumnMappings.Add("Status", "Status")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [GARREBEX_LinkCategories] WHERE (([LinkCategoryID] = @Original_LinkCategor"& _ 
            "yID))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinkCategoryID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkCategoryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [GARREBEX_LinkCategories] ([ParentID], [LinkServiceID], [Title], [Descripti"& _ 
            "on], [UserID], [CustomOrder], [Status]) VALUES (@ParentID, @LinkServiceID, @Titl"& _ 
            "e, @Description, @UserID, @CustomOrder, @Status)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinkServiceID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkServiceID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Title", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomOrder", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [GARREBEX_LinkCategories] SET [ParentID] = @ParentID, [LinkServiceID] = @LinkSe"& _ 
            "rviceID, [Title] = @Title, [Description] = @Description, [UserID] = @UserID, [Cu"& _ 
            "stomOrder] = @CustomOrder, [Status] = @Status WHERE (([LinkCategoryID] = @Origin"& _ 
            "al_LinkCategoryID))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinkServiceID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkServiceID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Title", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomOrder", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinkCategoryID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkCategoryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("GARREBEXConnectionString").ConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(24) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT     LinkCategoryID, ParentID, LinkServiceID, Title, Description, UserID,"& _ 
            " CustomOrder, Status"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         GARREBEX_LinkCategories"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY"& _ 
            " CustomOrder ASC"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(1).Connection = Me.Connection
        Me._commandCollection(1).CommandText = "SELECT COUNT(*) FROM GARREBEX_LinkCategories"
        Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(2).Connection = Me.Connection
        Me._commandCollection(2).CommandText = "SELECT     COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         GARREBEX_LinkCategories"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Lin"& _ 
            "kCategoryID = @LinkCategoryID)"
        Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinkCategoryID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkCategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(3).Connection = Me.Connection
        Me._commandCollection(3).CommandText = "SELECT COUNT(*) FROM GARREBEX_LinkCategories"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where LinkServiceID=@LinkSer"& _ 
            "viceID"
        Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinkServiceID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkServiceID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(4).Connection = Me.Connection
        Me._commandCollection(4).CommandText = "SELECT     COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         GARREBEX_LinkCategories"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Par"& _ 
            "entID = @parentID)"
        Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@parentID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(5).Connection = Me.Connection
        Me._commandCollection(5).CommandText = "SELECT COUNT(*) FROM GARREBEX_LinkCategories"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where Title=@Title AND ParentI"& _ 
            "D=@ParentID"
        Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Title", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(6).Connection = Me.Connection
        Me._commandCollection(6).CommandText = "SELECT     COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         GARREBEX_LinkCategories"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Tit"& _ 
            "le = @Title)"
        Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Title", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(7).Connection = Me.Connection
        Me._commandCollection(7).CommandText = "SELECT COUNT(*) FROM GARREBEX_LinkCategories"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where (Title=@Title) and Link"& _ 
            "CategoryID<>@LinkCategoryID and ParentID=@ParentID"
        Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Title", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinkCategoryID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkCategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(8).Connection = Me.Connection
        Me._commandCollection(8).CommandText = "SELECT COUNT(*) FROM GARREBEX_LinkCategories"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where (Title=@Title) and Link"& _ 
            "CategoryID<>@LinkCategoryID and ParentID is NULL"
        Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Title", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinkCategoryID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkCategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(9).Connection = Me.Connection
        Me._commandCollection(9).CommandText = "SELECT COUNT(*) FROM GARREBEX_LinkCategories"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where UserID=@UserID"
        Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(10).Connection = Me.Connection
        Me._commandCollection(10).CommandText = "SELECT COUNT(*) FROM GARREBEX_LinkCategories WHERE Title=@Title and ParentID=@ParentI"& _ 
            "D"
        Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Title", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(11).Connection = Me.Connection
        Me._commandCollection(11).CommandText = "SELECT COUNT(*) FROM GARREBEX_LinkCategories"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where( Title=@Title and Pare"& _ 
            "ntID is Null)"
        Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Title", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(12).Connection = Me.Connection
        Me._commandCollection(12).CommandText = "SELECT     LinkCategoryID, ParentID, LinkServiceID, Title, Description, UserID,"& _ 
            " CustomOrder, Status"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         GARREBEX_LinkCategories"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY"& _ 
            " CustomOrder ASC"
        Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(13).Connection = Me.Connection
        Me._commandCollection(13).CommandText = "SELECT CustomOrder, Description, LinkCategoryID, LinkServiceID, ParentID, Status"& _ 
            ", Title, UserID FROM GARREBEX_LinkCategories WHERE (LinkCategoryID = @LinkCategoryId)"& _ 
            " ORDER BY CustomOrder ASC"
        Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinkCategoryId", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkCategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(14).Connection = Me.Connection
        Me._commandCollection(14).CommandText = "SELECT CustomOrder, Description, LinkCategoryID, LinkServiceID, ParentID, Status"& _ 
            ", Title, UserID FROM GARREBEX_LinkCategories WHERE (LinkServiceID = @LinkServiceID) O"& _ 
            "RDER BY CustomOrder ASC"
        Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinkServiceID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkServiceID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(15).Connection = Me.Connection
        Me._commandCollection(15).CommandText = "SELECT CustomOrder, Description, LinkCategoryID, LinkServiceID, ParentID, Status"& _ 
            ", Title, UserID FROM GARREBEX_LinkCategories WHERE (ParentID = @ParentID) ORDER BY Cu"& _ 
            "stomOrder ASC"
        Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(16).Connection = Me.Connection
        Me._commandCollection(16).CommandText = "SELECT CustomOrder, Description, LinkCategoryID, LinkServiceID, ParentID, Status"& _ 
            ", Title, UserID FROM GARREBEX_LinkCategories WHERE (UserID = @UserID) ORDER BY Custom"& _ 
            "Order ASC"
        Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(17).Connection = Me.Connection
        Me._commandCollection(17).CommandText = "SELECT CustomOrder, Description, LinkCategoryID, LinkServiceID, ParentID, Status"& _ 
            ", Title, UserID FROM GARREBEX_LinkCategories WHERE (ParentID IS NULL) ORDER BY Custom"& _ 
            "Order DESC"
        Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(18).Connection = Me.Connection
        Me._commandCollection(18).CommandText = "INSERT INTO [GARREBEX_LinkCategories] ([ParentID], [LinkServiceID], [Title], [Descripti"& _ 
            "on], [UserID], [CustomOrder], [Status]) VALUES (@ParentID, @LinkServiceID, @Titl"& _ 
            "e, @Description, @UserID, @CustomOrder, @Status);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select Scope_identity();"
        Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinkServiceID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkServiceID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Title", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.NVarChar, 500, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomOrder", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(19).Connection = Me.Connection
        Me._commandCollection(19).CommandText = "DELETE FROM [GARREBEX_LinkCategories] WHERE (([LinkCategoryID] = @Original_LinkCategor"& _ 
            "yID))"
        Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinkCategoryID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkCategoryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(20).Connection = Me.Connection
        Me._commandCollection(20).CommandText = "DELETE FROM [GARREBEX_LinkCategories] WHERE (([LinkServiceID] = @Original_LinkServiceI"& _ 
            "D))"
        Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinkServiceID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkServiceID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(21).Connection = Me.Connection
        Me._commandCollection(21).CommandText = "DELETE FROM [GARREBEX_LinkCategories] WHERE (([ParentID] = @Original_ParentID))"
        Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ParentID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(22).Connection = Me.Connection
        Me._commandCollection(22).CommandText = "DELETE FROM [GARREBEX_LinkCategories] WHERE (([UserID] = @Original_UserID))"
        Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(23).Connection = Me.Connection
        Me._commandCollection(23).CommandText = "UPDATE [GARREBEX_LinkCategories] SET [ParentID] = @ParentID, [LinkServiceID] = @LinkSe"& _ 
            "rviceID, [Title] = @Title, [Description] = @Description, [UserID] = @UserID, [Cu"& _ 
            "stomOrder] = @CustomOrder, [Status] = @Status WHERE (([LinkCategoryID] = @Origin"& _ 
            "al_LinkCategoryID))"
        Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinkServiceID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkServiceID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Title", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.NVarChar, 500, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomOrder", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinkCategoryID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkCategoryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(24).Connection = Me.Connection
        Me._commandCollection(24).CommandText = "UPDATE    GARREBEX_LinkCategories"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              Status = @Status"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (LinkCateg"& _ 
            "oryID = @Original_LinkCategoryID)"
        Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinkCategoryID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LinkCategoryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function FillLinkCategories(ByVal dataTable As LinksDAL.LinkCategoriesDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Overridable Function RetrieveLinkCategories() As LinksDAL.LinkCategoriesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As LinksDAL.LinkCategoriesDataTable = New LinksDAL.LinkCategoriesDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillBya(ByVal dataTable As LinksDAL.LinkCategoriesDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(12)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overloads Overridable Function GetDataBya() As LinksDAL.LinkCategoriesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(12)
        Dim dataTable As LinksDAL.LinkCategoriesDataTable = New LinksDAL.LinkCategoriesDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillCategoryByCategoryID(ByVal dataTable As LinksDAL.LinkCategoriesDataTable, ByVal LinkCategoryId As Long) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(13)
        Me.Adapter.SelectCommand.Parameters(0).Value = CType(LinkCategoryId,Long)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overloads Overridable Function RetrieveCategoryByCategoryID(ByVal LinkCategoryId As Long) As LinksDAL.LinkCategoriesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(13)
        Me.Adapter.SelectCommand.Parameters(0).Value = CType(LinkCategoryId,Long)
        Dim dataTable As LinksDAL.LinkCategoriesDataTable = New LinksDAL.LinkCategoriesDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillLinkCategoriesByLinkServiceID(ByVal dataTable As LinksDAL.LinkCategoriesDataTable, ByVal LinkServiceID As Global.System.Nullable(Of Long)) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(14)
        If (LinkServiceID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(LinkServiceID.Value,Long)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overloads Overridable Function RetrieveLinkCategoriesByLinkServiceID(ByVal LinkServiceID As Global.System.Nullable(Of Long)) As LinksDAL.LinkCategoriesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(14)
        If (LinkServiceID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(LinkServiceID.Value,Long)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        Dim dataTable As LinksDAL.LinkCategoriesDataTable = New LinksDAL.LinkCategoriesDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillLinkCategoriesByParentID(ByVal dataTable As LinksDAL.LinkCategoriesDataTable, ByVal ParentID As Global.System.Nullable(Of Long)) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(15)
        If (ParentID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ParentID.Value,Long)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overloads Overridable Function RetriveLinkCategoriesByParentID(ByVal ParentID As Global.System.Nullable(Of Long)) As LinksDAL.LinkCategoriesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(15)
        If (ParentID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ParentID.Value,Long)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        Dim dataTable As LinksDAL.LinkCategoriesDataTable = New LinksDAL.LinkCategoriesDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillLinkCategoriesByUserID(ByVal dataTable As LinksDAL.LinkCategoriesDataTable, ByVal UserID As Global.System.Nullable(Of Long)) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(16)
        If (UserID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(UserID.Value,Long)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overloads Overridable Function RetrieveLinkCategoriesByUserID(ByVal UserID As Global.System.Nullable(Of Long)) As LinksDAL.LinkCategoriesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(16)
        If (UserID.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(UserID.Value,Long)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        Dim dataTable As LinksDAL.LinkCategoriesDataTable = New LinksDAL.LinkCategoriesDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillLinksCategoryWhereParentIDisNULL(ByVal dataTable As LinksDAL.LinkCategoriesDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(17)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overloads Overridable Function RetriveLinksCategoryWhereParentIDisNULL() As LinksDAL.LinkCategoriesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(17)
        Dim dataTable As LinksDAL.LinkCategoriesDataTable = New LinksDAL.LinkCategoriesDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataTable As LinksDAL.LinkCategoriesDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataSet As LinksDAL) As Integer
        Return Me.Adapter.Update(dataSet, "LinkCategories")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Overridable Function Delete(ByVal Original_LinkCategoryID As Long) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_LinkCategoryID,Long)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
        If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Overridable Function Insert(ByVal ParentID As Global.System.Nullable(Of Long), ByVal LinkServiceID As Global.System.Nullable(Of Long), ByVal Title As String, ByVal Description As String, ByVal UserID As Global.System.Nullable(Of Long), ByVal CustomOrder As Global.System.Nullable(Of Short), ByVal Status As Global.System.Nullable(Of Boolean)) As Integer
        If (ParentID.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ParentID.Value,Long)
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (LinkServiceID.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(LinkServiceID.Value,Long)
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Title Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Title,String)
        End If
        If (Description Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Description,String)
        End If
        If (UserID.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(UserID.Value,Long)
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (CustomOrder.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(CustomOrder.Value,Short)
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Status.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Status.Value,Boolean)
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Overridable Function Update(ByVal ParentID As Global.System.Nullable(Of Long), ByVal LinkServiceID As Global.System.Nullable(Of Long), ByVal Title As String, ByVal Description As String, ByVal UserID As Global.System.Nullable(Of Long), ByVal CustomOrder As Global.System.Nullable(Of Short), ByVal Status As Global.System.Nullable(Of Boolean), ByVal Original_LinkCategoryID As Long) As Integer
        If (ParentID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ParentID.Value,Long)
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (LinkServiceID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LinkServiceID.Value,Long)
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Title Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Title,String)
        End If
        If (Description Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Description,String)
        End If
        If (UserID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(UserID.Value,Long)
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (CustomOrder.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CustomOrder.Value,Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Status.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Status.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_LinkCategoryID,Long)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Function CountLinkCategories() As Global.System.Nullable(Of Integer)
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return New Global.System.Nullable(Of Integer)()
        Else
            Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
        End If
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Function CountLinkCategoriesByLinkCategoryID(ByVal LinkCategoryID As Long) As Global.System.Nullable(Of Integer)
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
        command.Parameters(0).Value = CType(LinkCategoryID,Long)
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return New Global.System.Nullable(Of Integer)()
        Else
            Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
        End If
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Function CountLinkCategoriesByLinkServiceID(ByVal LinkServiceID As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Integer)
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
        If (LinkServiceID.HasValue = true) Then
            command.Parameters(0).Value = CType(LinkServiceID.Value,Long)
        Else
            command.Parameters(0).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return New Global.System.Nullable(Of Integer)()
        Else
            Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
        End If
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Function CountLinkCategoriesByParentID(ByVal parentID As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Integer)
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
        If (parentID.HasValue = true) Then
            command.Parameters(0).Value = CType(parentID.Value,Long)
        Else
            command.Parameters(0).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return New Global.System.Nullable(Of Integer)()
        Else
            Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
        End If
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Function CountLinkCategoriesByParentIDandTitle(ByVal Title As String, ByVal ParentID As Global.System.Nullable(Of Long)) As Object
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
        If (Title Is Nothing) Then
            command.Parameters(0).Value = Global.System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(Title,String)
        End If
        If (ParentID.HasValue = true) Then
            command.Parameters(1).Value = CType(ParentID.Value,Long)
        Else
            command.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return Nothing
        Else
            Return returnValue
        End If
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Function CountLinkCategoriesByTitle(ByVal Title As String) As Global.System.Nullable(Of Integer)
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
        If (Title Is Nothing) Then
            command.Parameters(0).Value = Global.System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(Title,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return New Global.System.Nullable(Of Integer)()
        Else
            Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
        End If
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Function CountLinkCategoriesByTitleLinkCategoryIDParentID(ByVal Title As String, ByVal LinkCategoryID As Long, ByVal ParentID As Global.System.Nullable(Of Long)) As Object
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(7)
        If (Title Is Nothing) Then
            command.Parameters(0).Value = Global.System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(Title,String)
        End If
        command.Parameters(1).Value = CType(LinkCategoryID,Long)
        If (ParentID.HasValue = true) Then
            command.Parameters(2).Value = CType(ParentID.Value,Long)
        Else
            command.Parameters(2).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return Nothing
        Else
            Return returnValue
        End If
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Function CountLinkCategoriesByTitleLinkCategoryIDParentIDNUll(ByVal Title As String, ByVal LinkCategoryID As Long) As Global.System.Nullable(Of Integer)
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(8)
        If (Title Is Nothing) Then
            command.Parameters(0).Value = Global.System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(Title,String)
        End If
        command.Parameters(1).Value = CType(LinkCategoryID,Long)
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return New Global.System.Nullable(Of Integer)()
        Else
            Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
        End If
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Function CountLinkCategoriesByUserID(ByVal UserID As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Integer)
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(9)
        If (UserID.HasValue = true) Then
            command.Parameters(0).Value = CType(UserID.Value,Long)
        Else
            command.Parameters(0).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return New Global.System.Nullable(Of Integer)()
        Else
            Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
        End If
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Function CountLinkCategoryByTitleParentID(ByVal Title As String, ByVal ParentID As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Integer)
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(10)
        If (Title Is Nothing) Then
            command.Parameters(0).Value = Global.System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(Title,String)
        End If
        If (ParentID.HasValue = true) Then
            command.Parameters(1).Value = CType(ParentID.Value,Long)
        Else
            command.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return New Global.System.Nullable(Of Integer)()
        Else
            Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
        End If
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Function CountLinkCategoryByTitleParentIDNull(ByVal Title As String) As Object
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(11)
        If (Title Is Nothing) Then
            command.Parameters(0).Value = Global.System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(Title,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return Nothing
        Else
            Return returnValue
        End If
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
    Public Overridable Function RegisterNewLinkCategory(ByVal ParentID As Global.System.Nullable(Of Long), ByVal LinkServiceID As Global.System.Nullable(Of Long), ByVal Title As String, ByVal Description As String, ByVal UserID As Global.System.Nullable(Of Long), ByVal CustomOrder As Global.System.Nullable(Of Short), ByVal Status As Global.System.Nullable(Of Boolean)) As Object
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(18)
        If (ParentID.HasValue = true) Then
            command.Parameters(0).Value = CType(ParentID.Value,Long)
        Else
            command.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (LinkServiceID.HasValue = true) Then
            command.Parameters(1).Value = CType(LinkServiceID.Value,Long)
        Else
            command.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Title Is Nothing) Then
            command.Parameters(2).Value = Global.System.DBNull.Value
        Else
            command.Parameters(2).Value = CType(Title,String)
        End If
        If (Description Is Nothing) Then
            command.Parameters(3).Value = Global.System.DBNull.Value
        Else
            command.Parameters(3).Value = CType(Description,String)
        End If
        If (UserID.HasValue = true) Then
            command.Parameters(4).Value = CType(UserID.Value,Long)
        Else
            command.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (CustomOrder.HasValue = true) Then
            command.Parameters(5).Value = CType(CustomOrder.Value,Short)
        Else
            command.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Status.HasValue = true) Then
            command.Parameters(6).Value = CType(Status.Value,Boolean)
        Else
            command.Parameters(6).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return Nothing
        Else
            Return returnValue
        End If
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
    Public Overridable Function RemoveLinkCategoryByLinkCategoryID(ByVal Original_LinkCategoryID As Long) As Integer
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(19)
        command.Parameters(0).Value = CType(Original_LinkCategoryID,Long)
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Integer
        Try 
            returnValue = command.ExecuteNonQuery
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
    Public Overridable Function RemoveLinkCategoryByLinkServiceID(ByVal Original_LinkServiceID As Global.System.Nullable(Of Long)) As Integer
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(20)
        If (Original_LinkServiceID.HasValue = true) Then
            command.Parameters(0).Value = CType(Original_LinkServiceID.Value,Long)
        Else
            command.Parameters(0).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Integer
        Try 
            returnValue = command.ExecuteNonQuery
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
    Public Overridable Function RemoveLinkCategoryByParentID(ByVal Original_ParentID As Global.System.Nullable(Of Long)) As Integer
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(21)
        If (Original_ParentID.HasValue = true) Then
            command.Parameters(0).Value = CType(Original_ParentID.Value,Long)
        Else
            command.Parameters(0).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Integer
        Try 
            returnValue = command.ExecuteNonQuery
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
    Public Overridable Function RemoveLinkCategoryByUserID(ByVal Original_UserID As Global.System.Nullable(Of Long)) As Integer
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(22)
        If (Original_UserID.HasValue = true) Then
            command.Parameters(0).Value = CType(Original_UserID.Value,Long)
        Else
            command.Parameters(0).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Integer
        Try 
            returnValue = command.ExecuteNonQuery
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
    Public Overridable Function ReviseLinkCategoryByLinkCategoryID(ByVal ParentID As Global.System.Nullable(Of Long), ByVal LinkServiceID As Global.System.Nullable(Of Long), ByVal Title As String, ByVal Description As String, ByVal UserID As Global.System.Nullable(Of Long), ByVal CustomOrder As Global.System.Nullable(Of Short), ByVal Status As Global.System.Nullable(Of Boolean), ByVal Original_LinkCategoryID As Long) As Integer
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(23)
        If (ParentID.HasValue = true) Then
            command.Parameters(0).Value = CType(ParentID.Value,Long)
        Else
            command.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (LinkServiceID.HasValue = true) Then
            command.Parameters(1).Value = CType(LinkServiceID.Value,Long)
        Else
            command.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Title Is Nothing) Then
            command.Parameters(2).Value = Global.System.DBNull.Value
        Else
            command.Parameters(2).Value = CType(Title,String)
        End If
        If (Description Is Nothing) Then
            command.Parameters(3).Value = Global.System.DBNull.Value
        Else
            command.Parameters(3).Value = CType(Description,String)
        End If
        If (UserID.HasValue = true) Then
            command.Parameters(4).Value = CType(UserID.Value,Long)
        Else
            command.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (CustomOrder.HasValue = true) Then
            command.Parameters(5).Value = CType(CustomOrder.Value,Short)
        Else
            command.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Status.HasValue = true) Then
            command.Parameters(6).Value = CType(Status.Value,Boolean)
        Else
            command.Parameters(6).Value = Global.System.DBNull.Value
        End If
        command.Parameters(7).Value = CType(Original_LinkCategoryID,Long)
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Integer
        Try 
            returnValue = command.ExecuteNonQuery
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
    Public Overridable Function ReviseLinkCategoryStatusByLinkCategoryID(ByVal Status As Global.System.Nullable(Of Boolean), ByVal Original_LinkCategoryID As Long) As Integer
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(24)
        If (Status.HasValue = true) Then
            command.Parameters(0).Value = CType(Status.Value,Boolean)
        Else
            command.Parameters(0).Value = Global.System.DBNull.Value
        End If
        command.Parameters(1).Value = CType(Original_LinkCategoryID,Long)
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Integer
        Try 
            returnValue = command.ExecuteNonQuery
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        Return returnValue
    End Function
End Class
