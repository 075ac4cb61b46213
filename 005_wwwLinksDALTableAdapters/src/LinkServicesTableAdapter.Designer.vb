Option Strict Off
Option Explicit On

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DataObjectAttribute(true),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public Class LinkServicesTableAdapter
    Inherits System.ComponentModel.Component

    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

    Private _connection As System.Data.SqlClient.SqlConnection

    Private _transaction As System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.ClearBeforeFill = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlConnection)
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
                    CType(Me.CommandCollection(i), System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(ByVal value As System.Data.SqlClient.SqlTransaction)
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitAdapter()
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter
        Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "LinkServices"
        tableMapping.ColumnMappings.Add("LinkServiceID", "LinkServiceID")
        tableMapping.ColumnMappings.Add("ServiceName", "ServiceName")
        tableMapping.ColumnMappings.Add("OwnerSignature", "OwnerSignature")
        tableMapping.ColumnMappings.Add("UserID", "UserID")
        tableMapping.ColumnMappings.Add("CustomOrder", "CustomOrder")
        tableMapping.ColumnMappings.Add("Status", "Status")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [GARREBEX_LinkServices] WHERE (([LinkServiceID] = @Original_LinkServiceID" & _
            "))"
        Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LinkServiceID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "LinkServiceID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [GARREBEX_LinkServices] ([ServiceName], [OwnerSignature], [UserID], [Custo" & _
            "mOrder], [Status]) VALUES (@ServiceName, @OwnerSignature, @UserID, @CustomOrder," & _
            " @Status)"
        Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ServiceName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ServiceName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OwnerSignature", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "OwnerSignature", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "UserID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CustomOrder", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "CustomOrder", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Status", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [GARREBEX_LinkServices] SET [ServiceName] = @ServiceName, [OwnerSignature] = @O" & _
            "wnerSignature, [UserID] = @UserID, [CustomOrder] = @CustomOrder, [Status] = @Sta" & _
            "tus WHERE (([LinkServiceID] = @Original_LinkServiceID))"
        Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ServiceName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ServiceName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OwnerSignature", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "OwnerSignature", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "UserID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CustomOrder", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "CustomOrder", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Status", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LinkServiceID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "LinkServiceID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitConnection()
        Me._connection = New System.Data.SqlClient.SqlConnection
        Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("GARREBEXConnectionString").ConnectionString
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitCommandCollection()
        Me._commandCollection = New System.Data.SqlClient.SqlCommand(16) {}
        Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT     LinkServiceID, ServiceName, OwnerSignature, UserID, CustomOrder, Stat" & _
            "us" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         GARREBEX_LinkServices" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY CustomOrder ASC"
        Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(1).Connection = Me.Connection
        Me._commandCollection(1).CommandText = "SELECT     COUNT(*) AS Expr1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         GARREBEX_LinkServices" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (OwnerSignature = @OwnerSignature) AND (Servi" & _
            "ceName = @ServiceName)"
        Me._commandCollection(1).CommandType = System.Data.CommandType.Text
        Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@OwnerSignature", System.Data.SqlDbType.VarChar, 500, System.Data.ParameterDirection.Input, 0, 0, "OwnerSignature", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ServiceName", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "ServiceName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(2).Connection = Me.Connection
        Me._commandCollection(2).CommandText = "SELECT     COUNT(*) AS Expr1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         GARREBEX_LinkServices" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (ServiceName = @ServiceNa" & _
            "me)"
        Me._commandCollection(2).CommandType = System.Data.CommandType.Text
        Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ServiceName", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "ServiceName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(3) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(3).Connection = Me.Connection
        Me._commandCollection(3).CommandText = "SELECT COUNT(*) FROM GARREBEX_LinkServices"
        Me._commandCollection(3).CommandType = System.Data.CommandType.Text
        Me._commandCollection(4) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(4).Connection = Me.Connection
        Me._commandCollection(4).CommandText = "SELECT     COUNT(*) AS Expr1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         GARREBEX_LinkServices" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (LinkServiceID = @LinkSer" & _
            "viceID)"
        Me._commandCollection(4).CommandType = System.Data.CommandType.Text
        Me._commandCollection(4).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LinkServiceID", System.Data.SqlDbType.BigInt, 8, System.Data.ParameterDirection.Input, 0, 0, "LinkServiceID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(5) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(5).Connection = Me.Connection
        Me._commandCollection(5).CommandText = "SELECT     COUNT(*) AS Expr1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         GARREBEX_LinkServices" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (OwnerSignature = @OwnerSi" & _
            "gnature)"
        Me._commandCollection(5).CommandType = System.Data.CommandType.Text
        Me._commandCollection(5).Parameters.Add(New System.Data.SqlClient.SqlParameter("@OwnerSignature", System.Data.SqlDbType.VarChar, 500, System.Data.ParameterDirection.Input, 0, 0, "OwnerSignature", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(6) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(6).Connection = Me.Connection
        Me._commandCollection(6).CommandText = "SELECT COUNT(*) FROM GARREBEX_LinkServices" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "where UserID=@UserID"
        Me._commandCollection(6).CommandType = System.Data.CommandType.Text
        Me._commandCollection(6).Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserID", System.Data.SqlDbType.BigInt, 8, System.Data.ParameterDirection.Input, 0, 0, "UserID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(7) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(7).Connection = Me.Connection
        Me._commandCollection(7).CommandText = "SELECT CustomOrder, LinkServiceID, OwnerSignature, ServiceName, Status, UserID FR" & _
            "OM GARREBEX_LinkServices WHERE (LinkServiceID = @LinkServiceID) ORDER BY CustomOrder " & _
            "ASC"
        Me._commandCollection(7).CommandType = System.Data.CommandType.Text
        Me._commandCollection(7).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LinkServiceID", System.Data.SqlDbType.BigInt, 8, System.Data.ParameterDirection.Input, 0, 0, "LinkServiceID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(8) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(8).Connection = Me.Connection
        Me._commandCollection(8).CommandText = "SELECT CustomOrder, LinkServiceID, OwnerSignature, ServiceName, Status, UserID FR" & _
            "OM GARREBEX_LinkServices WHERE (OwnerSignature = @OwnerSignature) ORDER BY CustomOrde" & _
            "r ASC"
        Me._commandCollection(8).CommandType = System.Data.CommandType.Text
        Me._commandCollection(8).Parameters.Add(New System.Data.SqlClient.SqlParameter("@OwnerSignature", System.Data.SqlDbType.VarChar, 500, System.Data.ParameterDirection.Input, 0, 0, "OwnerSignature", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(9) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(9).Connection = Me.Connection
        Me._commandCollection(9).CommandText = "SELECT CustomOrder, LinkServiceID, OwnerSignature, ServiceName, Status, UserID FR" & _
            "OM GARREBEX_LinkServices WHERE (ServiceName = @ServiceName)"
        Me._commandCollection(9).CommandType = System.Data.CommandType.Text
        Me._commandCollection(9).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ServiceName", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "ServiceName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(10) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(10).Connection = Me.Connection
        Me._commandCollection(10).CommandText = "SELECT CustomOrder, LinkServiceID, OwnerSignature, ServiceName, Status, UserID FR" & _
            "OM GARREBEX_LinkServices WHERE (UserID = @UserID) ORDER BY CustomOrder ASC"
        Me._commandCollection(10).CommandType = System.Data.CommandType.Text
        Me._commandCollection(10).Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserID", System.Data.SqlDbType.BigInt, 8, System.Data.ParameterDirection.Input, 0, 0, "UserID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(11) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(11).Connection = Me.Connection
        Me._commandCollection(11).CommandText = "INSERT INTO GARREBEX_LinkServices" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      (ServiceName, OwnerSignature, US" & _
            "erID, CustomOrder, Status)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VALUES     (@ServiceName,@OwnerSignature,@UserID,@CustomOrder,@S" & _
            "tatus); " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "select scope_identity(); " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me._commandCollection(11).CommandType = System.Data.CommandType.Text
        Me._commandCollection(11).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ServiceName", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "ServiceName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(11).Parameters.Add(New System.Data.SqlClient.SqlParameter("@OwnerSignature", System.Data.SqlDbType.VarChar, 500, System.Data.ParameterDirection.Input, 0, 0, "OwnerSignature", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(11).Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserID", System.Data.SqlDbType.BigInt, 8, System.Data.ParameterDirection.Input, 0, 0, "UserID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(11).Parameters.Add(New System.Data.SqlClient.SqlParameter("@CustomOrder", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, 0, 0, "CustomOrder", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(11).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, 0, 0, "Status", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(12) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(12).Connection = Me.Connection
        Me._commandCollection(12).CommandText = "DELETE FROM [GARREBEX_LinkServices] WHERE (([LinkServiceID] = @Original_LinkServiceID" & _
            "))"
        Me._commandCollection(12).CommandType = System.Data.CommandType.Text
        Me._commandCollection(12).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LinkServiceID", System.Data.SqlDbType.BigInt, 8, System.Data.ParameterDirection.Input, 0, 0, "LinkServiceID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._commandCollection(13) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(13).Connection = Me.Connection
        Me._commandCollection(13).CommandText = "DELETE FROM [GARREBEX_LinkServices] WHERE (([OwnerSignature] = @Original_OwnerSignatur" & _
            "e))"
        Me._commandCollection(13).CommandType = System.Data.CommandType.Text
        Me._commandCollection(13).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_OwnerSignature", System.Data.SqlDbType.VarChar, 500, System.Data.ParameterDirection.Input, 0, 0, "OwnerSignature", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._commandCollection(14) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(14).Connection = Me.Connection
        Me._commandCollection(14).CommandText = "DELETE FROM [GARREBEX_LinkServices] WHERE (([ServiceName] = @Original_ServiceName))"
        Me._commandCollection(14).CommandType = System.Data.CommandType.Text
        Me._commandCollection(14).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ServiceName", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "ServiceName", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._commandCollection(15) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(15).Connection = Me.Connection
        Me._commandCollection(15).CommandText = "DELETE FROM [GARREBEX_LinkServices] WHERE (([UserID] = @Original_UserID))"
        Me._commandCollection(15).CommandType = System.Data.CommandType.Text
        Me._commandCollection(15).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_UserID", System.Data.SqlDbType.BigInt, 8, System.Data.ParameterDirection.Input, 0, 0, "UserID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._commandCollection(16) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(16).Connection = Me.Connection
        Me._commandCollection(16).CommandText = "UPDATE [GARREBEX_LinkServices] SET [ServiceName] = @ServiceName, [OwnerSignature] = @O" & _
            "wnerSignature, [UserID] = @UserID, [CustomOrder] = @CustomOrder, [Status] = @Sta" & _
            "tus WHERE (([LinkServiceID] = @Original_LinkServiceID))"
        Me._commandCollection(16).CommandType = System.Data.CommandType.Text
        Me._commandCollection(16).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ServiceName", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "ServiceName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(16).Parameters.Add(New System.Data.SqlClient.SqlParameter("@OwnerSignature", System.Data.SqlDbType.VarChar, 500, System.Data.ParameterDirection.Input, 0, 0, "OwnerSignature", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(16).Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserID", System.Data.SqlDbType.BigInt, 8, System.Data.ParameterDirection.Input, 0, 0, "UserID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(16).Parameters.Add(New System.Data.SqlClient.SqlParameter("@CustomOrder", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, 0, 0, "CustomOrder", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(16).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, 0, 0, "Status", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(16).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LinkServiceID", System.Data.SqlDbType.BigInt, 8, System.Data.ParameterDirection.Input, 0, 0, "LinkServiceID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Overloads Overridable Function FillLinkServices(ByVal dataTable As LinksDAL.LinkServicesDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Overloads Overridable Function RetrieveLinkServices() As LinksDAL.LinkServicesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As LinksDAL.LinkServicesDataTable = New LinksDAL.LinkServicesDataTable
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, False)> _
    Public Overloads Overridable Function FillLinkServiceByLinkServiceID(ByVal dataTable As LinksDAL.LinkServicesDataTable, ByVal LinkServiceID As Long) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(7)
        Me.Adapter.SelectCommand.Parameters(0).Value = CType(LinkServiceID, Long)
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], False)> _
    Public Overloads Overridable Function RetrieveLinkServiceByLinkServiceID(ByVal LinkServiceID As Long) As LinksDAL.LinkServicesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(7)
        Me.Adapter.SelectCommand.Parameters(0).Value = CType(LinkServiceID, Long)
        Dim dataTable As LinksDAL.LinkServicesDataTable = New LinksDAL.LinkServicesDataTable
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, False)> _
    Public Overloads Overridable Function FillLinkServicesByOwnerSignature(ByVal dataTable As LinksDAL.LinkServicesDataTable, ByVal OwnerSignature As String) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(8)
        If (OwnerSignature Is Nothing) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OwnerSignature, String)
        End If
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], False)> _
    Public Overloads Overridable Function RetireveLinkServicesByOwnerSignature(ByVal OwnerSignature As String) As LinksDAL.LinkServicesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(8)
        If (OwnerSignature Is Nothing) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OwnerSignature, String)
        End If
        Dim dataTable As LinksDAL.LinkServicesDataTable = New LinksDAL.LinkServicesDataTable
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, False)> _
    Public Overloads Overridable Function FillLinkServicesByServiceName(ByVal dataTable As LinksDAL.LinkServicesDataTable, ByVal ServiceName As String) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(9)
        If (ServiceName Is Nothing) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ServiceName, String)
        End If
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], False)> _
    Public Overloads Overridable Function RetireveLinkServicesByServiceName(ByVal ServiceName As String) As LinksDAL.LinkServicesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(9)
        If (ServiceName Is Nothing) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ServiceName, String)
        End If
        Dim dataTable As LinksDAL.LinkServicesDataTable = New LinksDAL.LinkServicesDataTable
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, False)> _
    Public Overloads Overridable Function FillLinkServicesByUserID(ByVal dataTable As LinksDAL.LinkServicesDataTable, ByVal UserID As System.Nullable(Of Long)) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(10)
        If (UserID.HasValue = True) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(UserID.Value, Long)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
        End If
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], False)> _
    Public Overloads Overridable Function RetireveLinkServicesByUserID(ByVal UserID As System.Nullable(Of Long)) As LinksDAL.LinkServicesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(10)
        If (UserID.HasValue = True) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(UserID.Value, Long)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
        End If
        Dim dataTable As LinksDAL.LinkServicesDataTable = New LinksDAL.LinkServicesDataTable
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataTable As LinksDAL.LinkServicesDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataSet As LinksDAL) As Integer
        Return Me.Adapter.Update(dataSet, "LinkServices")
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, True)> _
    Public Overloads Overridable Function Delete(ByVal Original_LinkServiceID As Long) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_LinkServiceID, Long)
        Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
        If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            Me.Adapter.DeleteCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.Adapter.DeleteCommand.Connection.Close()
            End If
        End Try
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Overloads Overridable Function Insert(ByVal ServiceName As String, ByVal OwnerSignature As String, ByVal UserID As System.Nullable(Of Long), ByVal CustomOrder As System.Nullable(Of Short), ByVal Status As System.Nullable(Of Boolean)) As Integer
        If (ServiceName Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ServiceName, String)
        End If
        If (OwnerSignature Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(OwnerSignature, String)
        End If
        If (UserID.HasValue = True) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(UserID.Value, Long)
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
        End If
        If (CustomOrder.HasValue = True) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(CustomOrder.Value, Short)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
        End If
        If (Status.HasValue = True) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Status.Value, Boolean)
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
        End If
        Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close()
            End If
        End Try
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Overloads Overridable Function Update(ByVal ServiceName As String, ByVal OwnerSignature As String, ByVal UserID As System.Nullable(Of Long), ByVal CustomOrder As System.Nullable(Of Short), ByVal Status As System.Nullable(Of Boolean), ByVal Original_LinkServiceID As Long) As Integer
        If (ServiceName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ServiceName, String)
        End If
        If (OwnerSignature Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(OwnerSignature, String)
        End If
        If (UserID.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(UserID.Value, Long)
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
        End If
        If (CustomOrder.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CustomOrder.Value, Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
        End If
        If (Status.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Status.Value, Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Original_LinkServiceID, Long)
        Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            Me.Adapter.UpdateCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.Adapter.UpdateCommand.Connection.Close()
            End If
        End Try
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function CountCategoryservicebyOwnerSignatureandTitle(ByVal OwnerSignature As String, ByVal ServiceName As String) As Object
        Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
        If (OwnerSignature Is Nothing) Then
            command.Parameters(0).Value = System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(OwnerSignature, String)
        End If
        If (ServiceName Is Nothing) Then
            command.Parameters(1).Value = System.DBNull.Value
        Else
            command.Parameters(1).Value = CType(ServiceName, String)
        End If
        Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Dim returnValue As Object
        Try
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
        If ((returnValue Is Nothing) _
                    OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
            Return Nothing
        Else
            Return CType(returnValue, Object)
        End If
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function CountLinkServiceByServiceName(ByVal ServiceName As String) As System.Nullable(Of Integer)
        Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
        If (ServiceName Is Nothing) Then
            command.Parameters(0).Value = System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(ServiceName, String)
        End If
        Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Dim returnValue As Object
        Try
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
        If ((returnValue Is Nothing) _
                    OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
            Return New System.Nullable(Of Integer)()
        Else
            Return New System.Nullable(Of Integer)(CType(returnValue, Integer))
        End If
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function CountLinkServices() As System.Nullable(Of Integer)
        Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
        Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Dim returnValue As Object
        Try
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
        If ((returnValue Is Nothing) _
                    OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
            Return New System.Nullable(Of Integer)()
        Else
            Return New System.Nullable(Of Integer)(CType(returnValue, Integer))
        End If
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function CountLinkServicesByLinkServiceID(ByVal LinkServiceID As Long) As System.Nullable(Of Integer)
        Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
        command.Parameters(0).Value = CType(LinkServiceID, Long)
        Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Dim returnValue As Object
        Try
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
        If ((returnValue Is Nothing) _
                    OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
            Return New System.Nullable(Of Integer)()
        Else
            Return New System.Nullable(Of Integer)(CType(returnValue, Integer))
        End If
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function CountLinkServicesByOwnerSignature(ByVal OwnerSignature As String) As System.Nullable(Of Integer)
        Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
        If (OwnerSignature Is Nothing) Then
            command.Parameters(0).Value = System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(OwnerSignature, String)
        End If
        Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Dim returnValue As Object
        Try
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
        If ((returnValue Is Nothing) _
                    OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
            Return New System.Nullable(Of Integer)()
        Else
            Return New System.Nullable(Of Integer)(CType(returnValue, Integer))
        End If
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function CountLinkServicesByUserID(ByVal UserID As System.Nullable(Of Long)) As System.Nullable(Of Integer)
        Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
        If (UserID.HasValue = True) Then
            command.Parameters(0).Value = CType(UserID.Value, Long)
        Else
            command.Parameters(0).Value = System.DBNull.Value
        End If
        Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Dim returnValue As Object
        Try
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
        If ((returnValue Is Nothing) _
                    OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
            Return New System.Nullable(Of Integer)()
        Else
            Return New System.Nullable(Of Integer)(CType(returnValue, Integer))
        End If
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, False)> _
    Public Overloads Overridable Function RegisterNewLinkServices(ByVal ServiceName As String, ByVal OwnerSignature As String, ByVal UserID As System.Nullable(Of Long), ByVal CustomOrder As System.Nullable(Of Short), ByVal Status As System.Nullable(Of Boolean)) As Object
        Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(11)
        If (ServiceName Is Nothing) Then
            command.Parameters(0).Value = System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(ServiceName, String)
        End If
        If (OwnerSignature Is Nothing) Then
            command.Parameters(1).Value = System.DBNull.Value
        Else
            command.Parameters(1).Value = CType(OwnerSignature, String)
        End If
        If (UserID.HasValue = True) Then
            command.Parameters(2).Value = CType(UserID.Value, Long)
        Else
            command.Parameters(2).Value = System.DBNull.Value
        End If
        If (CustomOrder.HasValue = True) Then
            command.Parameters(3).Value = CType(CustomOrder.Value, Short)
        Else
            command.Parameters(3).Value = System.DBNull.Value
        End If
        If (Status.HasValue = True) Then
            command.Parameters(4).Value = CType(Status.Value, Boolean)
        Else
            command.Parameters(4).Value = System.DBNull.Value
        End If
        Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Dim returnValue As Object
        Try
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
        If ((returnValue Is Nothing) _
                    OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
            Return Nothing
        Else
            Return CType(returnValue, Object)
        End If
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, False)> _
    Public Overloads Overridable Function RemoveLinkServiceByLinkServiceID(ByVal Original_LinkServiceID As Long) As Integer
        Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(12)
        command.Parameters(0).Value = CType(Original_LinkServiceID, Long)
        Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Dim returnValue As Integer
        Try
            returnValue = command.ExecuteNonQuery
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
        Return returnValue
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, False)> _
    Public Overloads Overridable Function RemoveLinkServiceByOwnerSignature(ByVal Original_OwnerSignature As String) As Integer
        Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(13)
        If (Original_OwnerSignature Is Nothing) Then
            command.Parameters(0).Value = System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(Original_OwnerSignature, String)
        End If
        Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Dim returnValue As Integer
        Try
            returnValue = command.ExecuteNonQuery
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
        Return returnValue
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, False)> _
    Public Overloads Overridable Function RemoveLinkServiceByServiceName(ByVal Original_ServiceName As String) As Integer
        Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(14)
        If (Original_ServiceName Is Nothing) Then
            command.Parameters(0).Value = System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(Original_ServiceName, String)
        End If
        Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Dim returnValue As Integer
        Try
            returnValue = command.ExecuteNonQuery
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
        Return returnValue
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, False)> _
    Public Overloads Overridable Function RemoveLinkServiceByUserID(ByVal Original_UserID As System.Nullable(Of Long)) As Integer
        Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(15)
        If (Original_UserID.HasValue = True) Then
            command.Parameters(0).Value = CType(Original_UserID.Value, Long)
        Else
            command.Parameters(0).Value = System.DBNull.Value
        End If
        Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Dim returnValue As Integer
        Try
            returnValue = command.ExecuteNonQuery
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
        Return returnValue
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, False)> _
    Public Overloads Overridable Function ReviseLinkServiceByLinkServiceID(ByVal ServiceName As String, ByVal OwnerSignature As String, ByVal UserID As System.Nullable(Of Long), ByVal CustomOrder As System.Nullable(Of Short), ByVal Status As System.Nullable(Of Boolean), ByVal Original_LinkServiceID As Long) As Integer
        Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(16)
        If (ServiceName Is Nothing) Then
            command.Parameters(0).Value = System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(ServiceName, String)
        End If
        If (OwnerSignature Is Nothing) Then
            command.Parameters(1).Value = System.DBNull.Value
        Else
            command.Parameters(1).Value = CType(OwnerSignature, String)
        End If
        If (UserID.HasValue = True) Then
            command.Parameters(2).Value = CType(UserID.Value, Long)
        Else
            command.Parameters(2).Value = System.DBNull.Value
        End If
        If (CustomOrder.HasValue = True) Then
            command.Parameters(3).Value = CType(CustomOrder.Value, Short)
        Else
            command.Parameters(3).Value = System.DBNull.Value
        End If
        If (Status.HasValue = True) Then
            command.Parameters(4).Value = CType(Status.Value, Boolean)
        Else
            command.Parameters(4).Value = System.DBNull.Value
        End If
        command.Parameters(5).Value = CType(Original_LinkServiceID, Long)
        Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Dim returnValue As Integer
        Try
            returnValue = command.ExecuteNonQuery
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
        Return returnValue
    End Function
End Class
