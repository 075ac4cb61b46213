' Reads, counts, inserts, updates and deletes rows of the GARREBEX_Contents table, moving them
' between SQL Server and the typed Content.ContentsDataTable. Every public method picks one
' prepared SqlCommand and copies its arguments into that command's parameters by position, turning
' Nothing or an empty Nullable into DBNull, then runs it. Fill and Retrive methods go through the
' SqlDataAdapter. Count, Register, Remove and Revise methods execute their command directly,
' opening the shared connection only when it is closed and closing it again only if they opened
' it. The Connection and Transaction setters push their value into every command, so a caller's
' transaction must be set before any call that should join it.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Configuration
Imports System.Data.Common
Imports System.Data.SqlClient

Namespace ContentTableAdapters

    ''' <summary>
    ''' Typed table adapter for GARREBEX_Contents. An instance owns one SqlConnection, one
    ''' SqlDataAdapter and 43 prepared commands, all created lazily on first use. Query methods
    ''' write values into these shared commands, and the read methods also swap the adapter's
    ''' SelectCommand. Calls on one instance must therefore not overlap; each thread or request
    ''' needs its own instance.
    ''' </summary>
    <DataObject(True), DesignerCategory("code"), Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), HelpKeyword("vs.data.TableAdapter"), ToolboxItem(True)>
    Public Class ContentsTableAdapter
        Inherits Component

        ''' <summary>
        ''' Built on the first read of Adapter, not in the constructor. It holds the table mapping
        ''' and the Insert, Update and Delete commands for the whole life of the instance. Its
        ''' SelectCommand is reassigned by every Fill and Retrive method and keeps pointing at
        ''' whichever command ran last.
        ''' </summary>
        Private WithEvents _adapter As SqlDataAdapter
        ''' <summary>
        ''' Created from the configuration on the first read of Connection, unless a caller has
        ''' already assigned one through the setter. Every command built later copies this
        ''' reference, so all of them share one SqlConnection and one open or closed state.
        ''' </summary>
        Private _connection As SqlConnection
        ''' <summary>
        ''' Stays Nothing unless the Transaction setter is used. The getter only returns what was
        ''' last assigned. The field is not consulted when commands run, because the setter has
        ''' already copied the value into each command.
        ''' </summary>
        Private _transaction As SqlTransaction
        ''' <summary>
        ''' Array of 43 SqlCommand objects. Each public query method reaches its command by a fixed
        ''' index, so the slot numbers in InitCommandCollection and the indexes used in those
        ''' methods must move together.
        ''' </summary>
        Private _commandCollection() As SqlCommand
        ''' <summary>
        ''' Backing field for ClearBeforeFill. Only the Fill methods read it; the Retrive methods
        ''' always start with a new empty table, so the flag has no effect on them.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' Creates an empty adapter. The connection, the SqlDataAdapter and the commands are not
        ''' built here, so construction touches neither the configuration nor the database.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New()
            MyBase.New()
            ' Defaults to clearing, so a Fill call replaces the table's rows instead of appending
            ' to whatever an earlier Fill left in it.
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Returns the SqlDataAdapter and builds it with InitAdapter on first access. InitAdapter
        ''' reads Me.Connection, so the first call also creates the connection when none was set.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Friend ReadOnly Property Adapter() As SqlDataAdapter
            Get
                ' Lazy creation leaves the database layer untouched until the first query. After
                ' that the same adapter object is returned each time, so its SelectCommand still
                ' holds the command the last read assigned.
                If Me._adapter Is Nothing Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' Gives the connection shared by all commands. Reading it creates a connection from the
        ''' configuration when none exists. Writing it points the adapter's update commands and
        ''' every prepared command at the new connection.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Property Connection() As SqlConnection
            Get
                ' The first reader creates the connection. A value assigned through the setter
                ' before this point prevents the configuration lookup entirely.
                If Me._connection Is Nothing Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(value As SqlConnection)
                ' Stored before any command is touched. The Adapter and CommandCollection getters
                ' below may build their objects at this moment, and those builders read
                ' Me.Connection, so they pick up the new value instead of creating a connection
                ' from the configuration.
                Me._connection = value
                ' Only the Insert, Delete and Update commands are re-pointed here. The
                ' SelectCommand is always one of the CommandCollection entries, and the loop below
                ' handles those.
                If Me.Adapter.InsertCommand IsNot Nothing Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If Me.Adapter.DeleteCommand IsNot Nothing Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If Me.Adapter.UpdateCommand IsNot Nothing Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' Reading CommandCollection may run InitCommandCollection at this point. The
                ' commands it builds already use the new connection, and the loop then assigns the
                ' same value to them again.
                Do While i < Me.CommandCollection.Length
                    If Me.CommandCollection(i) IsNot Nothing Then
                        Me.CommandCollection(i).Connection = value
                    End If
                    i = i + 1
                Loop
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the SqlTransaction the commands run under. SqlClient requires a command's
        ''' transaction to belong to that command's connection, so a caller must assign Connection
        ''' to the transaction's connection before assigning this property.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Property Transaction() As SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set(value As SqlTransaction)
                Me._transaction = value
                Dim i As Integer = 0
                ' Each of the 43 slots is written without a null check, which relies on
                ' InitCommandCollection filling every index. Reading CommandCollection builds the
                ' array first if it does not exist yet.
                Do While i < Me.CommandCollection.Length
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = i + 1
                Loop
                ' The adapter's Delete, Insert and Update commands are separate objects from the
                ' CommandCollection entries. They need their own assignment so that
                ' Update(dataTable) and the Insert, Update and Delete methods also run inside the
                ' transaction.
                If Me.Adapter IsNot Nothing AndAlso Me.Adapter.DeleteCommand IsNot Nothing Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If Me.Adapter IsNot Nothing AndAlso Me.Adapter.InsertCommand IsNot Nothing Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If Me.Adapter IsNot Nothing AndAlso Me.Adapter.UpdateCommand IsNot Nothing Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        ''' <summary>
        ''' Returns the array of prepared commands and builds all 43 on the first read. Read methods
        ''' assign an entry to Adapter.SelectCommand, while count and change methods execute the
        ''' entry directly.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected ReadOnly Property CommandCollection() As SqlCommand()
            Get
                ' Building the array reads Me.Connection, so every command starts out bound to the
                ' shared connection.
                If Me._commandCollection Is Nothing Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' Decides whether each Fill method empties the target table before loading. When it is
        ''' False, loaded rows are added to the existing ones, so two Fill calls on the same table
        ''' can leave rows from both queries side by side.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Builds the SqlDataAdapter used by Fill, Retrive and Update: one table mapping plus a
        ''' Delete, an Insert and an Update command. These three carry source columns and row
        ''' versions, so Adapter.Update can take each parameter value from the matching column of
        ''' the DataRow being written.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitAdapter()
            Me._adapter = New SqlDataAdapter()
            ' Links the adapter's result set to the Contents table of the typed dataset.
            ' Update(dataSet) later finds the table through this same name.
            Dim tableMapping As DataTableMapping = New DataTableMapping()
            ' Table is the name a data adapter gives the first result set when no other name is
            ' supplied.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Contents"
            ' Each of the twelve columns maps to itself. A column renamed in the SELECT statements
            ' would need its mapping renamed as well, or its values would not land in the existing
            ' typed column.
            tableMapping.ColumnMappings.Add("ContentID", "ContentID")
            tableMapping.ColumnMappings.Add("ContentCategoryID", "ContentCategoryID")
            tableMapping.ColumnMappings.Add("Title", "Title")
            tableMapping.ColumnMappings.Add("Detail", "Detail")
            tableMapping.ColumnMappings.Add("CreationDate", "CreationDate")
            tableMapping.ColumnMappings.Add("PublishDate", "PublishDate")
            tableMapping.ColumnMappings.Add("ArchiveDate", "ArchiveDate")
            tableMapping.ColumnMappings.Add("CustomOrder", "CustomOrder")
            tableMapping.ColumnMappings.Add("VisitCounter", "VisitCounter")
            tableMapping.ColumnMappings.Add("UserID", "UserID")
            tableMapping.ColumnMappings.Add("Archived", "Archived")
            tableMapping.ColumnMappings.Add("Status", "Status")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Used by Adapter.Update for rows in the Deleted state and by the Delete method. It
            ' removes the rows whose ContentID equals the given key.
            Me._adapter.DeleteCommand = New SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [GARREBEX_Contents] WHERE (([ContentID] = @Original_ContentID))"
            Me._adapter.DeleteCommand.CommandType = CommandType.Text
            ' Reads ContentID from the row's Original version, so a row whose key was changed in
            ' memory is still deleted by the key it was loaded with. Size 0 lets SqlClient infer
            ' the size from the value.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_ContentID", SqlDbType.BigInt, 0, ParameterDirection.Input, 0, 0, "ContentID", DataRowVersion.Original, False, Nothing, "", "", ""))
            ' ContentID is not in the column list, so the database supplies it. This command
            ' reports only the affected row count; RegisterNewContent is the path that also
            ' returns the new ID.
            Me._adapter.InsertCommand = New SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [GARREBEX_Contents] ([ContentCategoryID], [Title], [Detail], [CreationDate], [PublishDate], [ArchiveDate], [CustomOrder], [VisitCounter], [UserID], [Archived], [Status]) VALUES (@ContentCategoryID, @Title, @Detail, @CreationDate, @PublishDate, @ArchiveDate, @CustomOrder, @VisitCounter, @UserID, @Archived, @Status)"
            Me._adapter.InsertCommand.CommandType = CommandType.Text
            ' Insert values come from each row's Current version, that is, the values as edited in
            ' memory.
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@ContentCategoryID", SqlDbType.BigInt, 0, ParameterDirection.Input, 0, 0, "ContentCategoryID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@Detail", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "Detail", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@CreationDate", SqlDbType.DateTime, 0, ParameterDirection.Input, 0, 0, "CreationDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@PublishDate", SqlDbType.DateTime, 0, ParameterDirection.Input, 0, 0, "PublishDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@ArchiveDate", SqlDbType.DateTime, 0, ParameterDirection.Input, 0, 0, "ArchiveDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@CustomOrder", SqlDbType.SmallInt, 0, ParameterDirection.Input, 0, 0, "CustomOrder", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@VisitCounter", SqlDbType.BigInt, 0, ParameterDirection.Input, 0, 0, "VisitCounter", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@UserID", SqlDbType.BigInt, 0, ParameterDirection.Input, 0, 0, "UserID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@Archived", SqlDbType.Bit, 0, ParameterDirection.Input, 0, 0, "Archived", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 0, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Used by Adapter.Update for Modified rows and by the twelve-argument Update method.
            ' It writes all eleven non-key columns and matches the row on ContentID alone, so no
            ' other column is compared with what the database currently holds.
            Me._adapter.UpdateCommand = New SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [GARREBEX_Contents] SET [ContentCategoryID] = @ContentCategoryID, [Title] = @Title, [Detail] = @Detail, [CreationDate] = @CreationDate, [PublishDate] = @PublishDate, [ArchiveDate] = @ArchiveDate, [CustomOrder] = @CustomOrder, [VisitCounter] = @VisitCounter, [UserID] = @UserID, [Archived] = @Archived, [Status] = @Status WHERE (([ContentID] = @Original_ContentID))"
            Me._adapter.UpdateCommand.CommandType = CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@ContentCategoryID", SqlDbType.BigInt, 0, ParameterDirection.Input, 0, 0, "ContentCategoryID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Detail", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "Detail", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@CreationDate", SqlDbType.DateTime, 0, ParameterDirection.Input, 0, 0, "CreationDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@PublishDate", SqlDbType.DateTime, 0, ParameterDirection.Input, 0, 0, "PublishDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@ArchiveDate", SqlDbType.DateTime, 0, ParameterDirection.Input, 0, 0, "ArchiveDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@CustomOrder", SqlDbType.SmallInt, 0, ParameterDirection.Input, 0, 0, "CustomOrder", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@VisitCounter", SqlDbType.BigInt, 0, ParameterDirection.Input, 0, 0, "VisitCounter", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@UserID", SqlDbType.BigInt, 0, ParameterDirection.Input, 0, 0, "UserID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Archived", SqlDbType.Bit, 0, ParameterDirection.Input, 0, 0, "Archived", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 0, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Added last, so it sits at index 11, which is where the Update method writes
            ' Original_ContentID. Inserting a parameter before it would shift that index.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_ContentID", SqlDbType.BigInt, 0, ParameterDirection.Input, 0, 0, "ContentID", DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        ''' <summary>
        ''' Creates the shared SqlConnection from the GARREBEXConnectionString entry in the
        ''' application configuration. The connection is only built here, not opened; each method
        ''' opens it when needed.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitConnection()
            Me._connection = New SqlConnection()
            ' The configuration entry must exist. When it is missing, the ConnectionStrings
            ' indexer returns Nothing and reading ConnectionString throws.
            Me._connection.ConnectionString = ConfigurationManager.ConnectionStrings("GARREBEXConnectionString").ConnectionString
        End Sub

        ''' <summary>
        ''' Builds all 43 commands at once. Each method below refers to its command by index and to
        ''' the command's parameters by the order in which they are added here, not by name and not
        ''' by their order in the SQL text.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitCommandCollection()
            ' VB array bounds are inclusive, so an upper bound of 42 gives slots 0 through 42,
            ' which is 43 commands.
            Me._commandCollection = New SqlCommand(42) {}
            Me._commandCollection(0) = New SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Slot 0: all rows, unfiltered and sorted by CustomOrder. FillContents and
            ' RetriveContents use it.
            Me._commandCollection(0).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(1) = New SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Slot 1: counts the other rows in the same category with the same title, leaving out
            ' the row with the given ContentID so that an edited row does not count itself. A
            ' ContentID that no row has makes it count every match.
            Me._commandCollection(1).CommandText = "SELECT     COUNT(*) AS Expr1" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID = @ContentCategoryID) AND (Title = @Title) AND (ContentID <> @ContentID)"
            Me._commandCollection(1).CommandType = CommandType.Text
            Me._commandCollection(1).Parameters.Add(New SqlParameter("@ContentCategoryID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentCategoryID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 500, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New SqlParameter("@ContentID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2) = New SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Slot 2: rows in one category. With the default ANSI_NULLS setting, a NULL category
            ' makes the equality unknown, so the count is 0 rather than the number of rows that
            ' have no category.
            Me._commandCollection(2).CommandText = "SELECT     COUNT(*) AS Expr1" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID = @ContentCategoryID)"
            Me._commandCollection(2).CommandType = CommandType.Text
            Me._commandCollection(2).Parameters.Add(New SqlParameter("@ContentCategoryID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentCategoryID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3) = New SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Slot 3: like slot 2, but also restricted to one Status value. The category parameter
            ' is added first and Status second.
            Me._commandCollection(3).CommandText = "SELECT     COUNT(*) AS Expr1" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID = @ContentCategoryID)AND(Status=@Status)"
            Me._commandCollection(3).CommandType = CommandType.Text
            Me._commandCollection(3).Parameters.Add(New SqlParameter("@ContentCategoryID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentCategoryID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4) = New SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' Slot 4: follows two IN subqueries, first from service title to service IDs, then
            ' from those IDs to category IDs, and counts the contents in those categories. If
            ' several services share the title, the contents of all of them are counted.
            Me._commandCollection(4).CommandText = "SELECT     COUNT(*) AS Expr1" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID IN" & vbCrLf & "                          (SELECT     ContentCategoryID" & vbCrLf & "                            FROM          GARREBEX_ContentCategories" & vbCrLf & "                            WHERE      (ContentServiceID IN" & vbCrLf & "                                                       (SELECT     ContentServiceID" & vbCrLf & "                                                         FROM          GARREBEX_ContentServices" & vbCrLf & "                                                         WHERE      (Title = @Title)))))"
            Me._commandCollection(4).CommandType = CommandType.Text
            Me._commandCollection(4).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5) = New SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT     COUNT(*) AS Expr1" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID IN" & vbCrLf & "                          (SELECT     ContentCategoryID" & vbCrLf & "                            FROM          GARREBEX_ContentCategories" & vbCrLf & "                            WHERE      (ContentServiceID IN" & vbCrLf & "                                                       (SELECT     ContentServiceID" & vbCrLf & "                                                         FROM          GARREBEX_ContentServices" & vbCrLf & "                                                         WHERE      (Title = @Title)))))AND(Status=@Status)"
            Me._commandCollection(5).CommandType = CommandType.Text
            ' Status is added first and Title second, even though the SQL names Title first.
            ' SqlClient binds parameters by name, so the SQL order does not matter, but the method
            ' must write Status to index 0 and Title to index 1.
            Me._commandCollection(5).Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(6) = New SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            ' Slot 6: counts all rows owned by one UserID.
            Me._commandCollection(6).CommandText = "SELECT COUNT(*) FROM GARREBEX_Contents" & vbCrLf & "Where UserID=@UserID"
            Me._commandCollection(6).CommandType = CommandType.Text
            Me._commandCollection(6).Parameters.Add(New SqlParameter("@UserID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "UserID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(7) = New SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            ' Slot 7: counts exact title matches across all categories. For example, two rows with
            ' the same title in different categories give 2.
            Me._commandCollection(7).CommandText = "SELECT     COUNT(*) AS Expr1" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (Title = @Title)"
            Me._commandCollection(7).CommandType = CommandType.Text
            Me._commandCollection(7).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 500, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(8) = New SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            ' Slot 8: counts exact title matches within one category, without leaving out any row.
            ' Slot 1 is the variant that leaves out the row being edited.
            Me._commandCollection(8).CommandText = "SELECT     COUNT(*) AS Expr1" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (Title = @Title) AND (ContentCategoryID = @ContentCategoryID)"
            Me._commandCollection(8).CommandType = CommandType.Text
            Me._commandCollection(8).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 500, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New SqlParameter("@ContentCategoryID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentCategoryID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(9) = New SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            ' Slot 9: counts exact title matches restricted to one Status value.
            Me._commandCollection(9).CommandText = "SELECT     COUNT(*) AS Expr1" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (Title = @Title)AND(Status=@Status)"
            Me._commandCollection(9).CommandType = CommandType.Text
            Me._commandCollection(9).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 500, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(10) = New SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            ' Slot 10: counts the rows of one user that have one Status value.
            Me._commandCollection(10).CommandText = "SELECT COUNT(*) FROM GARREBEX_Contents" & vbCrLf & "Where (UserID=@UserID)  AND (Status=@Status)"
            Me._commandCollection(10).CommandType = CommandType.Text
            Me._commandCollection(10).Parameters.Add(New SqlParameter("@UserID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "UserID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(11) = New SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            ' Slot 11: full rows filtered by the Archived flag and sorted by CustomOrder. A row
            ' with a NULL Archived matches neither True nor False.
            Me._commandCollection(11).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (Archived = @Archived)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(11).CommandType = CommandType.Text
            Me._commandCollection(11).Parameters.Add(New SqlParameter("@Archived", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Archived", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(12) = New SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            ' Slot 12: full rows of one category, in CustomOrder order.
            Me._commandCollection(12).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID = @ContentCategoryID)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(12).CommandType = CommandType.Text
            Me._commandCollection(12).Parameters.Add(New SqlParameter("@ContentCategoryID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentCategoryID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(13) = New SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            ' Slot 13: full rows of one category that have one Status value.
            Me._commandCollection(13).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID = @ContentCategoryID)AND(Status=@Status)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(13).CommandType = CommandType.Text
            Me._commandCollection(13).Parameters.Add(New SqlParameter("@ContentCategoryID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentCategoryID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(14) = New SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            ' Slot 14: rows with one ContentID, the same column the delete and update commands use
            ' to pick their target row.
            Me._commandCollection(14).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentID = @ContentID)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(14).CommandType = CommandType.Text
            Me._commandCollection(14).Parameters.Add(New SqlParameter("@ContentID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(15) = New SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            ' Slot 15: the row with one ContentID, returned only if its Status equals the given
            ' value. With Status False, a row whose Status is True gives an empty result.
            Me._commandCollection(15).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentID = @ContentID)And(Status=@Status)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(15).CommandType = CommandType.Text
            Me._commandCollection(15).Parameters.Add(New SqlParameter("@ContentID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(16) = New SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            ' Slot 16: full rows reached through the same service-title chain as slot 4, sorted by
            ' CustomOrder. @Title here is the service's title, with size 50, not the content
            ' title.
            Me._commandCollection(16).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID IN" & vbCrLf & "                          (SELECT     ContentCategoryID" & vbCrLf & "                            FROM          GARREBEX_ContentCategories" & vbCrLf & "                            WHERE      (ContentServiceID IN" & vbCrLf & "                                                       (SELECT     ContentServiceID" & vbCrLf & "                                                         FROM          GARREBEX_ContentServices" & vbCrLf & "                                                         WHERE      (Title = @Title)))))" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(16).CommandType = CommandType.Text
            Me._commandCollection(16).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(17) = New SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            ' Slot 17: contents of services that match both owner signature and title, with the
            ' given Archived flag, Status fixed to True and PublishDate either NULL or not later
            ' than @NowDate. SQL Server converts the string 'True' to bit 1. A NULL PublishDate
            ' passes, so undated rows always show, while a row whose PublishDate is after NowDate
            ' is held back.
            Me._commandCollection(17).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID IN" & vbCrLf & "                          (SELECT     ContentCategoryID" & vbCrLf & "                            FROM          GARREBEX_ContentCategories" & vbCrLf & "                            WHERE      (ContentServiceID IN" & vbCrLf & "                                                       (SELECT     ContentServiceID" & vbCrLf & "                                                         FROM          GARREBEX_ContentServices" & vbCrLf & "                                                         WHERE      (OwnerSignature = @ownersignature) AND (Title = @Title))))) AND (Archived = @Archived) AND (Status = 'True') AND " & vbCrLf & "                      (PublishDate IS NULL OR" & vbCrLf & "                      PublishDate <= @NowDate)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(17).CommandType = CommandType.Text
            ' Slot 17's parameter order is Archived, NowDate, ownersignature, Title, which is the
            ' order in which its two methods write indexes 0 to 3.
            Me._commandCollection(17).Parameters.Add(New SqlParameter("@Archived", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Archived", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New SqlParameter("@NowDate", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "PublishDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            ' OwnerSignature belongs to GARREBEX_ContentServices, not to the contents table, so
            ' this parameter has no source column.
            Me._commandCollection(17).Parameters.Add(New SqlParameter("@ownersignature", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(18) = New SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            ' Slot 18: the same service-title chain as slot 16 plus a Status filter. Status is
            ' parameter 0 and Title is parameter 1.
            Me._commandCollection(18).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID IN" & vbCrLf & "                          (SELECT     ContentCategoryID" & vbCrLf & "                            FROM          GARREBEX_ContentCategories" & vbCrLf & "                            WHERE      (ContentServiceID IN" & vbCrLf & "                                                       (SELECT     ContentServiceID" & vbCrLf & "                                                         FROM          GARREBEX_ContentServices" & vbCrLf & "                                                         WHERE      (Title = @Title)))))AND(status=@Status)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(18).CommandType = CommandType.Text
            Me._commandCollection(18).Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(19) = New SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            ' Slot 19: full rows with an exact content title and one Status value.
            Me._commandCollection(19).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (Title = @Title)AND(Status=@Status)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(19).CommandType = CommandType.Text
            Me._commandCollection(19).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 500, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(20) = New SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            ' Slot 20: full rows with an exact content title. The parameter size is 500, and
            ' SqlClient truncates a longer input value to the parameter size before sending it.
            Me._commandCollection(20).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (Title = @Title)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(20).CommandType = CommandType.Text
            Me._commandCollection(20).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 500, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(21) = New SqlCommand()
            Me._commandCollection(21).Connection = Me.Connection
            ' Slot 21: full rows owned by one UserID.
            Me._commandCollection(21).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "where UserID=@UserID" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(21).CommandType = CommandType.Text
            Me._commandCollection(21).Parameters.Add(New SqlParameter("@UserID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "UserID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(22) = New SqlCommand()
            Me._commandCollection(22).Connection = Me.Connection
            ' Slot 22: contents of every service with the given owner signature, filtered only by
            ' Archived. Unlike slot 17, it applies no Status or PublishDate condition and no
            ' service title.
            Me._commandCollection(22).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID IN" & vbCrLf & "                          (SELECT     ContentCategoryID" & vbCrLf & "                            FROM          GARREBEX_ContentCategories" & vbCrLf & "                            WHERE      (ContentServiceID IN" & vbCrLf & "                                                       (SELECT     ContentServiceID" & vbCrLf & "                                                         FROM          GARREBEX_ContentServices" & vbCrLf & "                                                         WHERE      (OwnerSignature = @ownersignature))))) AND (Archived = @Archived)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(22).CommandType = CommandType.Text
            Me._commandCollection(22).Parameters.Add(New SqlParameter("@Archived", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Archived", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New SqlParameter("@ownersignature", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23) = New SqlCommand()
            Me._commandCollection(23).Connection = Me.Connection
            ' Slot 23: the slot 17 filter narrowed to one category as well. The category must also
            ' belong to a matching service, so a category ID outside those services returns no
            ' rows even if contents exist in it.
            Me._commandCollection(23).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID IN" & vbCrLf & "                          (SELECT     ContentCategoryID" & vbCrLf & "                            FROM          GARREBEX_ContentCategories" & vbCrLf & "                            WHERE      (ContentServiceID IN" & vbCrLf & "                                                       (SELECT     ContentServiceID" & vbCrLf & "                                                         FROM          GARREBEX_ContentServices" & vbCrLf & "                                                         WHERE      (OwnerSignature = @ownersignature) AND (Title = @Title))))) AND (Archived = @Archived) AND " & vbCrLf & "                      (ContentCategoryID = @ContentCategoryID) AND (Status = 'True') AND (PublishDate IS NULL OR" & vbCrLf & "                      PublishDate <= @NowDate)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(23).CommandType = CommandType.Text
            Me._commandCollection(23).Parameters.Add(New SqlParameter("@Archived", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Archived", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New SqlParameter("@ContentCategoryID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentCategoryID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New SqlParameter("@NowDate", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "PublishDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New SqlParameter("@ownersignature", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(24) = New SqlCommand()
            Me._commandCollection(24).Connection = Me.Connection
            ' Slot 24: full rows of one user that have one Status value.
            Me._commandCollection(24).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "where (UserID=@UserID)AND (Status=@Status)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(24).CommandType = CommandType.Text
            Me._commandCollection(24).Parameters.Add(New SqlParameter("@UserID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "UserID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(25) = New SqlCommand()
            Me._commandCollection(25).Connection = Me.Connection
            ' Slot 25: rows whose ArchiveDate lies in the range. BETWEEN includes both ends, so a
            ' row dated exactly D1 or D2 is returned, while a D1 later than D2 returns nothing.
            ' Rows with a NULL ArchiveDate never match.
            Me._commandCollection(25).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ArchiveDate BETWEEN @D1 AND @D2)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(25).CommandType = CommandType.Text
            Me._commandCollection(25).Parameters.Add(New SqlParameter("@D1", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "ArchiveDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New SqlParameter("@D2", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "ArchiveDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(26) = New SqlCommand()
            Me._commandCollection(26).Connection = Me.Connection
            ' Slot 26: the same inclusive range test on CreationDate. Both ends are full DateTime
            ' values, so a D2 at midnight stops at the very start of that day.
            Me._commandCollection(26).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (CreationDate BETWEEN @D1 AND @D2)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(26).CommandType = CommandType.Text
            Me._commandCollection(26).Parameters.Add(New SqlParameter("@D1", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "CreationDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New SqlParameter("@D2", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "CreationDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(27) = New SqlCommand()
            Me._commandCollection(27).Connection = Me.Connection
            ' Slot 27: substring search. A row qualifies when its Title contains @Title or its
            ' Detail contains @Detail. With a NULL @Title the first test is unknown, so only
            ' Detail matches count. An empty string turns the pattern into %% and matches every
            ' non-NULL value. Characters such as % or _ in the search text act as wildcards.
            Me._commandCollection(27).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (Title LIKE '%' + @Title + '%') OR" & vbCrLf & "                      (Detail LIKE '%' + @Detail + '%')" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(27).CommandType = CommandType.Text
            Me._commandCollection(27).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 500, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Detail is searched with Integer.MaxValue as its size, so the search text is not held
            ' to the 500-character size used for Title.
            Me._commandCollection(27).Parameters.Add(New SqlParameter("@Detail", SqlDbType.NVarChar, Integer.MaxValue, ParameterDirection.Input, 0, 0, "Detail", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(28) = New SqlCommand()
            Me._commandCollection(28).Connection = Me.Connection
            ' Slot 28: an inclusive range on PublishDate. Rows without a PublishDate are not
            ' returned.
            Me._commandCollection(28).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (PublishDate BETWEEN @D1 AND @D2)" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(28).CommandType = CommandType.Text
            Me._commandCollection(28).Parameters.Add(New SqlParameter("@D1", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "PublishDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New SqlParameter("@D2", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "PublishDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(29) = New SqlCommand()
            Me._commandCollection(29).Connection = Me.Connection
            ' Slot 29: substring search on Title alone, using the same LIKE pattern as slot 27.
            Me._commandCollection(29).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (Title LIKE '%' + @Title + '%')" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(29).CommandType = CommandType.Text
            Me._commandCollection(29).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 500, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(30) = New SqlCommand()
            Me._commandCollection(30).Connection = Me.Connection
            ' Slot 30: every row with one Status value, sorted by CustomOrder.
            Me._commandCollection(30).CommandText = "SELECT     ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "Where Status=@Status" & vbCrLf & "ORDER BY CustomOrder"
            Me._commandCollection(30).CommandType = CommandType.Text
            Me._commandCollection(30).Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(31) = New SqlCommand()
            Me._commandCollection(31).Connection = Me.Connection
            ' Slot 31: the slot 17 filter with Archived fixed to False, keeping at most three rows
            ' with the highest ContentID values. ORDER BY runs before TOP, so with five matches
            ' whose IDs are 9, 7, 6, 4 and 2, it returns 9, 7 and 6.
            Me._commandCollection(31).CommandText = "SELECT     TOP (3) ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID IN" & vbCrLf & "                          (SELECT     ContentCategoryID" & vbCrLf & "                            FROM          GARREBEX_ContentCategories" & vbCrLf & "                            WHERE      (ContentServiceID IN" & vbCrLf & "                                                       (SELECT     ContentServiceID" & vbCrLf & "                                                         FROM          GARREBEX_ContentServices" & vbCrLf & "                                                         WHERE      (OwnerSignature = @ownersignature) AND (Title = @Title))))) AND (Archived = 'False') AND (Status = 'True') AND " & vbCrLf & "                      (PublishDate IS NULL OR" & vbCrLf & "                      PublishDate <= @NowDate)" & vbCrLf & "ORDER BY ContentID DESC"
            Me._commandCollection(31).CommandType = CommandType.Text
            Me._commandCollection(31).Parameters.Add(New SqlParameter("@NowDate", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "PublishDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New SqlParameter("@ownersignature", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(32) = New SqlCommand()
            Me._commandCollection(32).Connection = Me.Connection
            ' Slot 32: identical to slot 31 except for TOP (4). With the same five matches it
            ' returns 9, 7, 6 and 4.
            Me._commandCollection(32).CommandText = "SELECT     TOP (4) ContentID, ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, UserID, Archived, Status" & vbCrLf & "FROM         GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID IN" & vbCrLf & "                          (SELECT     ContentCategoryID" & vbCrLf & "                            FROM          GARREBEX_ContentCategories" & vbCrLf & "                            WHERE      (ContentServiceID IN" & vbCrLf & "                                                       (SELECT     ContentServiceID" & vbCrLf & "                                                         FROM          GARREBEX_ContentServices" & vbCrLf & "                                                         WHERE      (OwnerSignature = @ownersignature) AND (Title = @Title))))) AND (Archived = 'False') AND (Status = 'True') AND " & vbCrLf & "                      (PublishDate IS NULL OR" & vbCrLf & "                      PublishDate <= @NowDate)" & vbCrLf & "ORDER BY ContentID DESC"
            Me._commandCollection(32).CommandType = CommandType.Text
            Me._commandCollection(32).Parameters.Add(New SqlParameter("@NowDate", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "PublishDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New SqlParameter("@ownersignature", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(33) = New SqlCommand()
            Me._commandCollection(33).Connection = Me.Connection
            ' Slot 33: the same INSERT as the adapter's InsertCommand, followed in one batch by
            ' SELECT SCOPE_IDENTITY(). The INSERT yields no result set, so ExecuteScalar reads the
            ' identity value created in this scope. SQL Server returns that value as numeric, and
            ' SqlClient hands it back as Decimal.
            Me._commandCollection(33).CommandText = "INSERT INTO [GARREBEX_Contents] ([ContentCategoryID], [Title], [Detail], [CreationDate], [PublishDate], [ArchiveDate], [CustomOrder], [VisitCounter], [UserID], [Archived], [Status]) VALUES (@ContentCategoryID, @Title, @Detail, @CreationDate, @PublishDate, @ArchiveDate, @CustomOrder, @VisitCounter, @UserID, @Archived, @Status);" & vbCrLf & vbCrLf & "Select Scope_identity();"
            Me._commandCollection(33).CommandType = CommandType.Text
            Me._commandCollection(33).Parameters.Add(New SqlParameter("@ContentCategoryID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentCategoryID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 500, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New SqlParameter("@Detail", SqlDbType.NVarChar, Integer.MaxValue, ParameterDirection.Input, 0, 0, "Detail", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New SqlParameter("@CreationDate", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "CreationDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New SqlParameter("@PublishDate", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "PublishDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New SqlParameter("@ArchiveDate", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "ArchiveDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New SqlParameter("@CustomOrder", SqlDbType.SmallInt, 2, ParameterDirection.Input, 0, 0, "CustomOrder", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New SqlParameter("@VisitCounter", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "VisitCounter", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New SqlParameter("@UserID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "UserID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New SqlParameter("@Archived", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Archived", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(34) = New SqlCommand()
            Me._commandCollection(34).Connection = Me.Connection
            ' Slot 34: the same delete as the adapter's DeleteCommand, run directly by
            ' RemoveContentByContentID.
            Me._commandCollection(34).CommandText = "DELETE FROM [GARREBEX_Contents] WHERE (([ContentID] = @Original_ContentID))"
            Me._commandCollection(34).CommandType = CommandType.Text
            Me._commandCollection(34).Parameters.Add(New SqlParameter("@Original_ContentID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentID", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._commandCollection(35) = New SqlCommand()
            Me._commandCollection(35).Connection = Me.Connection
            ' Slot 35: deletes every content row of one category. The Original row version on this
            ' parameter only matters when an adapter fills it from a row; the methods here set
            ' Value directly.
            Me._commandCollection(35).CommandText = "DELETE FROM GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID = @ContentCategoryID)"
            Me._commandCollection(35).CommandType = CommandType.Text
            Me._commandCollection(35).Parameters.Add(New SqlParameter("@ContentCategoryID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentCategoryID", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._commandCollection(36) = New SqlCommand()
            Me._commandCollection(36).Connection = Me.Connection
            ' Slot 36: deletes all contents reached through the service-title chain, across every
            ' category of every service with that title.
            Me._commandCollection(36).CommandText = "DELETE FROM GARREBEX_Contents" & vbCrLf & "WHERE     (ContentCategoryID IN" & vbCrLf & "                          (SELECT     ContentCategoryID" & vbCrLf & "                            FROM          GARREBEX_ContentCategories" & vbCrLf & "                            WHERE      (ContentServiceID IN" & vbCrLf & "                                                       (SELECT     ContentServiceID" & vbCrLf & "                                                         FROM          GARREBEX_ContentServices" & vbCrLf & "                                                         WHERE      (Title = @Title)))))"
            Me._commandCollection(36).CommandType = CommandType.Text
            Me._commandCollection(36).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 50, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._commandCollection(37) = New SqlCommand()
            Me._commandCollection(37).Connection = Me.Connection
            ' Slot 37: deletes all rows owned by one UserID.
            Me._commandCollection(37).CommandText = "DELETE FROM [GARREBEX_Contents] WHERE (([UserID] = @UserID))"
            Me._commandCollection(37).CommandType = CommandType.Text
            Me._commandCollection(37).Parameters.Add(New SqlParameter("@UserID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "UserID", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._commandCollection(38) = New SqlCommand()
            Me._commandCollection(38).Connection = Me.Connection
            ' Slot 38: deletes every row with an exact title, in all categories at once.
            Me._commandCollection(38).CommandText = "DELETE FROM [GARREBEX_Contents] WHERE (([Title] = @Title))"
            Me._commandCollection(38).CommandType = CommandType.Text
            Me._commandCollection(38).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 500, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._commandCollection(39) = New SqlCommand()
            Me._commandCollection(39).Connection = Me.Connection
            ' Slot 39: changes only Archived for one row. ArchiveDate and the other columns keep
            ' their values.
            Me._commandCollection(39).CommandText = "UPDATE [GARREBEX_Contents] SET [Archived] = @Archived WHERE (([ContentID] = @Original_ContentID))"
            Me._commandCollection(39).CommandType = CommandType.Text
            Me._commandCollection(39).Parameters.Add(New SqlParameter("@Archived", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Archived", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(39).Parameters.Add(New SqlParameter("@Original_ContentID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentID", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._commandCollection(40) = New SqlCommand()
            Me._commandCollection(40).Connection = Me.Connection
            ' Slot 40: the full-row update of the adapter's UpdateCommand, with explicit parameter
            ' sizes. ReviseContent runs it directly.
            Me._commandCollection(40).CommandText = "UPDATE [GARREBEX_Contents] SET [ContentCategoryID] = @ContentCategoryID, [Title] = @Title, [Detail] = @Detail, [CreationDate] = @CreationDate, [PublishDate] = @PublishDate, [ArchiveDate] = @ArchiveDate, [CustomOrder] = @CustomOrder, [VisitCounter] = @VisitCounter, [UserID] = @UserID, [Archived] = @Archived, [Status] = @Status WHERE (([ContentID] = @Original_ContentID))"
            Me._commandCollection(40).CommandType = CommandType.Text
            Me._commandCollection(40).Parameters.Add(New SqlParameter("@ContentCategoryID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentCategoryID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(40).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 500, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(40).Parameters.Add(New SqlParameter("@Detail", SqlDbType.NVarChar, Integer.MaxValue, ParameterDirection.Input, 0, 0, "Detail", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(40).Parameters.Add(New SqlParameter("@CreationDate", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "CreationDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(40).Parameters.Add(New SqlParameter("@PublishDate", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "PublishDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(40).Parameters.Add(New SqlParameter("@ArchiveDate", SqlDbType.DateTime, 8, ParameterDirection.Input, 0, 0, "ArchiveDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(40).Parameters.Add(New SqlParameter("@CustomOrder", SqlDbType.SmallInt, 2, ParameterDirection.Input, 0, 0, "CustomOrder", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(40).Parameters.Add(New SqlParameter("@VisitCounter", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "VisitCounter", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(40).Parameters.Add(New SqlParameter("@UserID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "UserID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(40).Parameters.Add(New SqlParameter("@Archived", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Archived", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(40).Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(40).Parameters.Add(New SqlParameter("@Original_ContentID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentID", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._commandCollection(41) = New SqlCommand()
            Me._commandCollection(41).Connection = Me.Connection
            ' Slot 41: gives every content row of one category the same Title. A category with ten
            ' rows ends up with ten rows carrying that title.
            Me._commandCollection(41).CommandText = "UPDATE    GARREBEX_Contents" & vbCrLf & "SET              Title = @Title" & vbCrLf & "WHERE     (ContentCategoryID = @ContentCategoryID)"
            Me._commandCollection(41).CommandType = CommandType.Text
            Me._commandCollection(41).Parameters.Add(New SqlParameter("@Title", SqlDbType.NVarChar, 500, ParameterDirection.Input, 0, 0, "Title", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(41).Parameters.Add(New SqlParameter("@ContentCategoryID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentCategoryID", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._commandCollection(42) = New SqlCommand()
            Me._commandCollection(42).Connection = Me.Connection
            ' Slot 42: changes only Status for one row, leaving every other column as it was.
            Me._commandCollection(42).CommandText = "UPDATE [GARREBEX_Contents] SET  [Status] = @Status WHERE (([ContentID] = @Original_ContentID))"
            Me._commandCollection(42).CommandType = CommandType.Text
            Me._commandCollection(42).Parameters.Add(New SqlParameter("@Status", SqlDbType.Bit, 1, ParameterDirection.Input, 0, 0, "Status", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(42).Parameters.Add(New SqlParameter("@Original_ContentID", SqlDbType.BigInt, 8, ParameterDirection.Input, 0, 0, "ContentID", DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        ''' <summary>
        ''' Loads all rows into the caller's table through slot 0 and returns the number of rows the
        ''' adapter reports as added or refreshed. The adapter opens the connection itself if it is
        ''' closed and closes it again afterwards.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, True)>
        Public Overridable Function FillContents(dataTable As Content.ContentsDataTable) As Integer
            ' Assigned first because Fill runs whatever SelectCommand currently holds. Skipping
            ' this step would rerun the previous method's query with its old parameter values.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Clearing happens after the command is chosen but before the load. With
            ' ClearBeforeFill False, the old rows stay and the new ones are added next to them.
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Returns a new table holding all rows from slot 0. It ignores ClearBeforeFill and
        ''' discards the row count that Fill reports.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, True)>
        Public Overridable Function RetriveContents() As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Fills the caller's table with rows whose Archived flag equals the argument. An empty
        ''' Nullable is sent as DBNull, which matches no row at all, not the rows that have a NULL
        ''' flag.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByArchived(dataTable As Content.ContentsDataTable, Archived As Nullable(Of Boolean)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            ' The Nullable is unpacked here because an empty Nullable boxes to Nothing. SqlClient
            ' treats a parameter whose Value is Nothing as not supplied, which makes the query
            ' fail, so the empty case must become DBNull.Value instead.
            If Archived.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Archived.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Applies the same filter as FillContentsByArchived and returns the rows in a new table.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByArchived(Archived As Nullable(Of Boolean)) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If Archived.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Archived.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Fills the caller's table with the rows of one category in CustomOrder order, through
        ''' slot 12.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByContentCategoryID(dataTable As Content.ContentsDataTable, ContentCategoryID As Nullable(Of Long)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If ContentCategoryID.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = ContentCategoryID.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsByContentCategoryID. An empty ContentCategoryID
        ''' yields an empty table.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByContentCategoryID(ContentCategoryID As Nullable(Of Long)) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If ContentCategoryID.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = ContentCategoryID.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Fills the table with the rows of one category that also have the given Status. Index 0
        ''' takes the category and index 1 takes Status, matching slot 13's parameter order.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByContentCategoryIDUsingStatus(dataTable As Content.ContentsDataTable, ContentCategoryID As Nullable(Of Long), Status As Nullable(Of Boolean)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If ContentCategoryID.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = ContentCategoryID.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If Status.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Status.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsByContentCategoryIDUsingStatus. For category 4 and
        ''' Status True, it returns only the rows of category 4 whose Status is True.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByContentCategoryIDUsingStatus(ContentCategoryID As Nullable(Of Long), Status As Nullable(Of Boolean)) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If ContentCategoryID.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = ContentCategoryID.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If Status.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Status.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads the row with one ContentID. The ID is a plain Long, so there is no DBNull path. An
        ''' ID with no row leaves the table empty when ClearBeforeFill is True.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByContentID(dataTable As Content.ContentsDataTable, ContentID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            Me.Adapter.SelectCommand.Parameters(0).Value = ContentID
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Returns the row for one ContentID in a new table. A missing ID gives an empty table, so
        ''' Count must be checked before row 0 is read.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByContentID(ContentID As Long) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            Me.Adapter.SelectCommand.Parameters(0).Value = ContentID
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads the row for one ContentID only when its Status matches. Index 0 takes the ID and
        ''' index 1 takes Status.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByContentIDUsingStatus(dataTable As Content.ContentsDataTable, ContentID As Long, Status As Nullable(Of Boolean)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            Me.Adapter.SelectCommand.Parameters(0).Value = ContentID
            If Status.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Status.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsByContentIDUsingStatus. An empty Status sends
        ''' DBNull, so the table comes back empty even for an existing ID.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByContentIDUsingStatus(ContentID As Long, Status As Nullable(Of Boolean)) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            Me.Adapter.SelectCommand.Parameters(0).Value = ContentID
            If Status.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Status.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads the contents reached through a service Title, using slot 16. Passing Nothing as
        ''' Title sends DBNull, which matches no service.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByContentServiceTitle(dataTable As Content.ContentsDataTable, Title As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Title
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsByContentServiceTitle. A title that matches several
        ''' services returns the contents of all of them in one table.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByContentServiceTitle(Title As String) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Title
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads contents for a service identified by owner signature and title, with the given
        ''' Archived flag, Status True and PublishDate not after NowDate. The arguments follow slot
        ''' 17's parameter order: Archived, NowDate, ownersignature, Title.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByContentServiceTitleANDOwnersignature(dataTable As Content.ContentsDataTable, Archived As Nullable(Of Boolean), NowDate As Nullable(Of DateTime), ownersignature As String, Title As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            If Archived.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Archived.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            ' An empty NowDate sends DBNull, which makes PublishDate <= NULL unknown, so only rows
            ' with a NULL PublishDate still pass.
            If NowDate.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = NowDate.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            If ownersignature Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(2).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = ownersignature
            End If
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(3).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Title
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsByContentServiceTitleANDOwnersignature. Passing the
        ''' current time as NowDate leaves out rows whose PublishDate lies later.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByContentServiceTitleANDOwnersignature(Archived As Nullable(Of Boolean), NowDate As Nullable(Of DateTime), ownersignature As String, Title As String) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            If Archived.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Archived.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If NowDate.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = NowDate.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            If ownersignature Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(2).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = ownersignature
            End If
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(3).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Title
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads contents under a service title that also carry the given Status. Status goes to
        ''' index 0 and Title to index 1, the reverse of the order in which the SQL mentions them.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByContentServiceTitleUsingStatus(dataTable As Content.ContentsDataTable, Status As Nullable(Of Boolean), Title As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            If Status.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Status.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Title
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsByContentServiceTitleUsingStatus. An empty Status
        ''' or a Nothing Title gives an empty table.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByContentServiceTitleUsingStatus(Status As Nullable(Of Boolean), Title As String) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            If Status.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Status.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Title
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads rows with an exact content title and the given Status. Here Title is index 0 and
        ''' Status is index 1, matching slot 19.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByContentsTitleUsingStatus(dataTable As Content.ContentsDataTable, Title As String, Status As Nullable(Of Boolean)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(19)
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Title
            End If
            If Status.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Status.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsByContentsTitleUsingStatus.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByContentsTitleUsingStatus(Title As String, Status As Nullable(Of Boolean)) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(19)
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Title
            End If
            If Status.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Status.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads rows whose Title equals the argument exactly. FillContentsSearchByTitle is the
        ''' substring-match counterpart.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByContentTitle(dataTable As Content.ContentsDataTable, Title As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(20)
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Title
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsByContentTitle.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByContentTitle(Title As String) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(20)
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Title
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads all rows of one user through slot 21. An empty UserID gives no rows.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByContentUserID(dataTable As Content.ContentsDataTable, UserID As Nullable(Of Long)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(21)
            If UserID.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = UserID.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsByContentUserID.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByContentUserID(UserID As Nullable(Of Long)) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(21)
            If UserID.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = UserID.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads the contents of every service with the given owner signature and Archived flag,
        ''' across all titles of those services. Archived is index 0 and ownersignature is index 1.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByOwnersignatureAndArchived(dataTable As Content.ContentsDataTable, Archived As Nullable(Of Boolean), ownersignature As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(22)
            If Archived.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Archived.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If ownersignature Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = ownersignature
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsByOwnersignatureAndArchived.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByOwnersignatureAndArchived(Archived As Nullable(Of Boolean), ownersignature As String) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(22)
            If Archived.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Archived.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If ownersignature Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = ownersignature
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads the slot 17 selection narrowed to one category. The five arguments go to indexes 0
        ''' through 4 in slot 23's order: Archived, ContentCategoryID, NowDate, ownersignature,
        ''' Title.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByTitleAndPublishDateByCategoryID(dataTable As Content.ContentsDataTable, Archived As Nullable(Of Boolean), ContentCategoryID As Nullable(Of Long), NowDate As Nullable(Of DateTime), ownersignature As String, Title As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(23)
            If Archived.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Archived.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If ContentCategoryID.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = ContentCategoryID.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            If NowDate.HasValue Then
                Me.Adapter.SelectCommand.Parameters(2).Value = NowDate.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = DBNull.Value
            End If
            If ownersignature Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(3).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = ownersignature
            End If
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(4).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Title
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsByTitleAndPublishDateByCategoryID. A category that
        ''' does not sit under the matching service returns an empty table.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByTitleAndPublishDateByCategoryID(Archived As Nullable(Of Boolean), ContentCategoryID As Nullable(Of Long), NowDate As Nullable(Of DateTime), ownersignature As String, Title As String) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(23)
            If Archived.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Archived.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If ContentCategoryID.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = ContentCategoryID.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            If NowDate.HasValue Then
                Me.Adapter.SelectCommand.Parameters(2).Value = NowDate.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = DBNull.Value
            End If
            If ownersignature Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(3).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = ownersignature
            End If
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(4).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Title
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads the rows of one user that have one Status value, through slot 24.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsByUserIDUsingStatus(dataTable As Content.ContentsDataTable, UserID As Nullable(Of Long), Status As Nullable(Of Boolean)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(24)
            If UserID.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = UserID.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If Status.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Status.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsByUserIDUsingStatus.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsByUserIDUsingStatus(UserID As Nullable(Of Long), Status As Nullable(Of Boolean)) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(24)
            If UserID.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = UserID.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If Status.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Status.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads rows whose ArchiveDate lies between D1 and D2, both ends included. Leaving either
        ''' bound empty sends DBNull, and BETWEEN with a NULL bound matches nothing.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentSearchByArchiveDateBetween(dataTable As Content.ContentsDataTable, D1 As Nullable(Of DateTime), D2 As Nullable(Of DateTime)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(25)
            If D1.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = D1.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If D2.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = D2.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentSearchByArchiveDateBetween. The query does not
        ''' reorder the bounds, so a D1 later than D2 returns an empty table.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentSearchByArchiveDateBetween(D1 As Nullable(Of DateTime), D2 As Nullable(Of DateTime)) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(25)
            If D1.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = D1.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If D2.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = D2.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads rows created between D1 and D2, both ends included. To cover a whole final day, D2
        ''' must carry that day's closing time, because a D2 at midnight excludes rows created later
        ''' that day.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentSearchByCreationDateBetween(dataTable As Content.ContentsDataTable, D1 As Nullable(Of DateTime), D2 As Nullable(Of DateTime)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(26)
            If D1.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = D1.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If D2.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = D2.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentSearchByCreationDateBetween.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentSearchByCreationDateBetween(D1 As Nullable(Of DateTime), D2 As Nullable(Of DateTime)) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(26)
            If D1.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = D1.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If D2.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = D2.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads rows whose Title contains the Title argument or whose Detail contains the Detail
        ''' argument. Passing the same text for both searches both columns; passing Nothing for one
        ''' limits the search to the other.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentSearchByKeyword(dataTable As Content.ContentsDataTable, Title As String, Detail As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(27)
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Title
            End If
            If Detail Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Detail
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentSearchByKeyword. If both arguments are Nothing, no
        ''' row qualifies.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentSearchByKeyword(Title As String, Detail As String) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(27)
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Title
            End If
            If Detail Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Detail
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads rows published between D1 and D2, both ends included. Rows whose PublishDate is
        ''' NULL are never included.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentSearchByPublishDateBetween(dataTable As Content.ContentsDataTable, D1 As Nullable(Of DateTime), D2 As Nullable(Of DateTime)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(28)
            If D1.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = D1.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If D2.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = D2.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentSearchByPublishDateBetween.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentSearchByPublishDateBetween(D1 As Nullable(Of DateTime), D2 As Nullable(Of DateTime)) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(28)
            If D1.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = D1.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If D2.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = D2.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads rows whose Title contains the argument anywhere. Searching for an empty string
        ''' matches every row with a non-NULL Title.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsSearchByTitle(dataTable As Content.ContentsDataTable, Title As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(29)
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Title
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsSearchByTitle.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsSearchByTitle(Title As String) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(29)
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Title
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads every row with one Status value, in CustomOrder order.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillContentsUsingStatus(dataTable As Content.ContentsDataTable, Status As Nullable(Of Boolean)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(30)
            If Status.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Status.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillContentsUsingStatus. An empty Status returns an empty
        ''' table, not the rows whose Status is NULL.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveContentsUsingStatus(Status As Nullable(Of Boolean)) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(30)
            If Status.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Status.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads up to three non-archived rows with Status True and PublishDate no later than
        ''' NowDate, for the service matching owner signature and title, highest ContentID first.
        ''' The arguments fill indexes 0 to 2 as NowDate, ownersignature, Title.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillTop3ContentSByServiceTitleAndOwnerSignatute(dataTable As Content.ContentsDataTable, NowDate As Nullable(Of DateTime), ownersignature As String, Title As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(31)
            If NowDate.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = NowDate.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If ownersignature Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = ownersignature
            End If
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(2).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Title
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillTop3ContentSByServiceTitleAndOwnerSignatute. The returned
        ''' table never holds more than three rows.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveTop3ContentSByServiceTitleAndOwnerSignatute(NowDate As Nullable(Of DateTime), ownersignature As String, Title As String) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(31)
            If NowDate.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = NowDate.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If ownersignature Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = ownersignature
            End If
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(2).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Title
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Makes the same selection as FillTop3ContentSByServiceTitleAndOwnerSignatute, limited to
        ''' four rows by slot 32.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Fill, False)>
        Public Overridable Function FillTop4ContentsByTitleAndOwnersignature(dataTable As Content.ContentsDataTable, NowDate As Nullable(Of DateTime), ownersignature As String, Title As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(32)
            If NowDate.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = NowDate.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If ownersignature Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = ownersignature
            End If
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(2).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Title
            End If
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The new-table variant of FillTop4ContentsByTitleAndOwnersignature.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Select, False)>
        Public Overridable Function RetriveTop4ContentsByTitleAndOwnersignature(NowDate As Nullable(Of DateTime), ownersignature As String, Title As String) As Content.ContentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(32)
            If NowDate.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = NowDate.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = DBNull.Value
            End If
            If ownersignature Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(1).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = ownersignature
            End If
            If Title Is Nothing Then
                Me.Adapter.SelectCommand.Parameters(2).Value = DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Title
            End If
            Dim dataTable As Content.ContentsDataTable = New Content.ContentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Writes all pending changes in the table to the database: Added rows through
        ''' InsertCommand, Modified rows through UpdateCommand and Deleted rows through
        ''' DeleteCommand. It returns the number of rows written. Under the adapter's default
        ''' settings, a Modified or Deleted row that matches no database row raises
        ''' DBConcurrencyException.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function Update(dataTable As Content.ContentsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Writes the changes of the dataset's Contents table, the table name that the adapter's
        ''' mapping targets.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function Update(dataSet As Content) As Integer
            Return Me.Adapter.Update(dataSet, "Contents")
        End Function

        ''' <summary>
        ''' Wraps one row in an array so it goes through the same per-row choice of Insert, Update
        ''' or Delete as a batch. An Unchanged row writes nothing and returns 0.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function Update(dataRow As DataRow) As Integer
            Return Me.Adapter.Update(New DataRow() {dataRow})
        End Function

        ''' <summary>
        ''' Writes only the given rows, leaving other changed rows in their table pending.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function Update(dataRows() As DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        ''' <summary>
        ''' Deletes the rows with the given ContentID through the adapter's DeleteCommand and
        ''' returns the affected count, which is 0 when no row has that ID.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Delete, True)>
        Public Overridable Function Delete(Original_ContentID As Long) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = Original_ContentID
            ' The state is saved before opening so the Finally block can restore it. A connection
            ' the caller left open, for example inside a transaction, stays open afterwards.
            Dim previousConnectionState As ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' State is a flag value, so it is tested with And. Closed (0) And Open (1) gives 0,
            ' which differs from Open, so the connection is opened. An Open state gives 1, and the
            ' call to Open is skipped.
            If (Me.Adapter.DeleteCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                ' ExecuteNonQuery returns the affected row count. The Return inside Try still runs
                ' the Finally block before the value reaches the caller.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery()
                Return returnValue
            Finally
                ' Only a connection that was Closed before the call is closed again. One the
                ' caller had open is left open.
                If previousConnectionState = ConnectionState.Closed Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Inserts one row from eleven separate values through the adapter's InsertCommand and
        ''' returns the affected row count, not the new ContentID. RegisterNewContent is the method
        ''' that returns the ID.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Insert, True)>
        Public Overridable Function Insert(ContentCategoryID As Nullable(Of Long), Title As String, Detail As String, CreationDate As Nullable(Of DateTime), PublishDate As Nullable(Of DateTime), ArchiveDate As Nullable(Of DateTime), CustomOrder As Nullable(Of Short), VisitCounter As Nullable(Of Long), UserID As Nullable(Of Long), Archived As Nullable(Of Boolean), Status As Nullable(Of Boolean)) As Integer
            ' Each value lands at the index of its column in the InsertCommand parameter list.
            ' Reordering the parameters in InitAdapter would send values to the wrong columns.
            If ContentCategoryID.HasValue Then
                Me.Adapter.InsertCommand.Parameters(0).Value = ContentCategoryID.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = DBNull.Value
            End If
            If Title Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(1).Value = DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Title
            End If
            If Detail Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(2).Value = DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Detail
            End If
            If CreationDate.HasValue Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CreationDate.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = DBNull.Value
            End If
            If PublishDate.HasValue Then
                Me.Adapter.InsertCommand.Parameters(4).Value = PublishDate.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = DBNull.Value
            End If
            If ArchiveDate.HasValue Then
                Me.Adapter.InsertCommand.Parameters(5).Value = ArchiveDate.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = DBNull.Value
            End If
            If CustomOrder.HasValue Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CustomOrder.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = DBNull.Value
            End If
            If VisitCounter.HasValue Then
                Me.Adapter.InsertCommand.Parameters(7).Value = VisitCounter.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = DBNull.Value
            End If
            If UserID.HasValue Then
                Me.Adapter.InsertCommand.Parameters(8).Value = UserID.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = DBNull.Value
            End If
            If Archived.HasValue Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Archived.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = DBNull.Value
            End If
            If Status.HasValue Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Status.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If (Me.Adapter.InsertCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery()
                Return returnValue
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Overwrites all eleven columns of the row whose ContentID is Original_ContentID, through
        ''' the adapter's UpdateCommand. Any argument left empty writes NULL to its column, so
        ''' changing one field means passing every other current value back in; ReviseArchive and
        ''' ReviseContentStatus change a single column instead.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Update, True)>
        Public Overridable Function Update(ContentCategoryID As Nullable(Of Long), Title As String, Detail As String, CreationDate As Nullable(Of DateTime), PublishDate As Nullable(Of DateTime), ArchiveDate As Nullable(Of DateTime), CustomOrder As Nullable(Of Short), VisitCounter As Nullable(Of Long), UserID As Nullable(Of Long), Archived As Nullable(Of Boolean), Status As Nullable(Of Boolean), Original_ContentID As Long) As Integer
            If ContentCategoryID.HasValue Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = ContentCategoryID.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = DBNull.Value
            End If
            If Title Is Nothing Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Title
            End If
            If Detail Is Nothing Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Detail
            End If
            If CreationDate.HasValue Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CreationDate.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = DBNull.Value
            End If
            If PublishDate.HasValue Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = PublishDate.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = DBNull.Value
            End If
            If ArchiveDate.HasValue Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = ArchiveDate.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = DBNull.Value
            End If
            If CustomOrder.HasValue Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CustomOrder.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = DBNull.Value
            End If
            If VisitCounter.HasValue Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = VisitCounter.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = DBNull.Value
            End If
            If UserID.HasValue Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = UserID.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = DBNull.Value
            End If
            If Archived.HasValue Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Archived.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = DBNull.Value
            End If
            If Status.HasValue Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Status.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = DBNull.Value
            End If
            ' Original_ContentID is a non-nullable Long written straight to index 11, the WHERE
            ' key. It picks the row, while the other eleven values become that row's new contents.
            Me.Adapter.UpdateCommand.Parameters(11).Value = Original_ContentID
            Dim previousConnectionState As ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If (Me.Adapter.UpdateCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                ' Returns 0, not an error, when no row has Original_ContentID.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery()
                Return returnValue
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Counts the rows in a category that have the given title, other than the row with
        ''' ContentID, and returns the COUNT(*) as a Nullable Integer. A result above 0 means
        ''' another row in that category already uses the title. For a new row, an ID that no row
        ''' has lets every match count.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function CountContentByTitleANDCategoryIDANDNOTContentID(ContentCategoryID As Nullable(Of Long), Title As String, ContentID As Long) As Nullable(Of Integer)
            Dim command As SqlCommand = Me.CommandCollection(1)
            If ContentCategoryID.HasValue Then
                command.Parameters(0).Value = ContentCategoryID.Value
            Else
                command.Parameters(0).Value = DBNull.Value
            End If
            If Title Is Nothing Then
                command.Parameters(1).Value = DBNull.Value
            Else
                command.Parameters(1).Value = Title
            End If
            command.Parameters(2).Value = ContentID
            ' The count methods execute their command directly, so they manage the connection
            ' themselves with the same steps as Delete: save the state, open if needed, and
            ' restore in Finally.
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                ' If ExecuteScalar throws, the Finally block still closes a connection this method
                ' opened, and the exception then reaches the caller without any conversion.
                returnValue = command.ExecuteScalar()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            ' ExecuteScalar returns Nothing when there is no row and DBNull for a NULL value. Both
            ' become an empty Nullable; any other value is converted with CInt, so a count of 7
            ' comes back as 7.
            If returnValue Is Nothing OrElse returnValue.GetType() Is GetType(DBNull) Then
                Return New Nullable(Of Integer)()
            Else
                Return New Nullable(Of Integer)(CInt(returnValue))
            End If
        End Function

        ''' <summary>
        ''' Counts the contents of one category through slot 2. An empty argument gives 0.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function CountContentsByContentCategoryID(ContentCategoryID As Nullable(Of Long)) As Nullable(Of Integer)
            Dim command As SqlCommand = Me.CommandCollection(2)
            If ContentCategoryID.HasValue Then
                command.Parameters(0).Value = ContentCategoryID.Value
            Else
                command.Parameters(0).Value = DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            If returnValue Is Nothing OrElse returnValue.GetType() Is GetType(DBNull) Then
                Return New Nullable(Of Integer)()
            Else
                Return New Nullable(Of Integer)(CInt(returnValue))
            End If
        End Function

        ''' <summary>
        ''' Counts a category's rows that have the given Status. For example, category 3 with four
        ''' rows, one of which has Status False, gives 3 for True and 1 for False.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function CountContentsByContentCategoryIDUsingStatus(ContentCategoryID As Nullable(Of Long), Status As Nullable(Of Boolean)) As Nullable(Of Integer)
            Dim command As SqlCommand = Me.CommandCollection(3)
            If ContentCategoryID.HasValue Then
                command.Parameters(0).Value = ContentCategoryID.Value
            Else
                command.Parameters(0).Value = DBNull.Value
            End If
            If Status.HasValue Then
                command.Parameters(1).Value = Status.Value
            Else
                command.Parameters(1).Value = DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            If returnValue Is Nothing OrElse returnValue.GetType() Is GetType(DBNull) Then
                Return New Nullable(Of Integer)()
            Else
                Return New Nullable(Of Integer)(CInt(returnValue))
            End If
        End Function

        ''' <summary>
        ''' Counts contents in all categories of the services with the given title, following the
        ''' chain in slot 4.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function CountContentsByContentServiceTitle(Title As String) As Nullable(Of Integer)
            Dim command As SqlCommand = Me.CommandCollection(4)
            If Title Is Nothing Then
                command.Parameters(0).Value = DBNull.Value
            Else
                command.Parameters(0).Value = Title
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            If returnValue Is Nothing OrElse returnValue.GetType() Is GetType(DBNull) Then
                Return New Nullable(Of Integer)()
            Else
                Return New Nullable(Of Integer)(CInt(returnValue))
            End If
        End Function

        ''' <summary>
        ''' Counts contents under a service title that have one Status value. Status goes to index 0
        ''' and Title to index 1, because slot 5 adds them in that order.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function CountContentsByContentServiceTitleUsingStatus(Status As Nullable(Of Boolean), Title As String) As Nullable(Of Integer)
            Dim command As SqlCommand = Me.CommandCollection(5)
            If Status.HasValue Then
                command.Parameters(0).Value = Status.Value
            Else
                command.Parameters(0).Value = DBNull.Value
            End If
            If Title Is Nothing Then
                command.Parameters(1).Value = DBNull.Value
            Else
                command.Parameters(1).Value = Title
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            If returnValue Is Nothing OrElse returnValue.GetType() Is GetType(DBNull) Then
                Return New Nullable(Of Integer)()
            Else
                Return New Nullable(Of Integer)(CInt(returnValue))
            End If
        End Function

        ''' <summary>
        ''' Counts the rows owned by one UserID. An empty UserID gives 0.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function CountContentsByContentsUserID(UserID As Nullable(Of Long)) As Nullable(Of Integer)
            Dim command As SqlCommand = Me.CommandCollection(6)
            If UserID.HasValue Then
                command.Parameters(0).Value = UserID.Value
            Else
                command.Parameters(0).Value = DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            If returnValue Is Nothing OrElse returnValue.GetType() Is GetType(DBNull) Then
                Return New Nullable(Of Integer)()
            Else
                Return New Nullable(Of Integer)(CInt(returnValue))
            End If
        End Function

        ''' <summary>
        ''' Counts rows with an exact title across all categories.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function CountContentsByTitle(Title As String) As Nullable(Of Integer)
            Dim command As SqlCommand = Me.CommandCollection(7)
            If Title Is Nothing Then
                command.Parameters(0).Value = DBNull.Value
            Else
                command.Parameters(0).Value = Title
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            If returnValue Is Nothing OrElse returnValue.GetType() Is GetType(DBNull) Then
                Return New Nullable(Of Integer)()
            Else
                Return New Nullable(Of Integer)(CInt(returnValue))
            End If
        End Function

        ''' <summary>
        ''' Counts rows with an exact title inside one category. Unlike
        ''' CountContentByTitleANDCategoryIDANDNOTContentID, it includes the row being edited.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function CountContentsByTitleANDCategoryID(Title As String, ContentCategoryID As Nullable(Of Long)) As Nullable(Of Integer)
            Dim command As SqlCommand = Me.CommandCollection(8)
            If Title Is Nothing Then
                command.Parameters(0).Value = DBNull.Value
            Else
                command.Parameters(0).Value = Title
            End If
            If ContentCategoryID.HasValue Then
                command.Parameters(1).Value = ContentCategoryID.Value
            Else
                command.Parameters(1).Value = DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            If returnValue Is Nothing OrElse returnValue.GetType() Is GetType(DBNull) Then
                Return New Nullable(Of Integer)()
            Else
                Return New Nullable(Of Integer)(CInt(returnValue))
            End If
        End Function

        ''' <summary>
        ''' Counts rows with an exact title and one Status value.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function CountContentsByTitleUsingStatus(Title As String, Status As Nullable(Of Boolean)) As Nullable(Of Integer)
            Dim command As SqlCommand = Me.CommandCollection(9)
            If Title Is Nothing Then
                command.Parameters(0).Value = DBNull.Value
            Else
                command.Parameters(0).Value = Title
            End If
            If Status.HasValue Then
                command.Parameters(1).Value = Status.Value
            Else
                command.Parameters(1).Value = DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            If returnValue Is Nothing OrElse returnValue.GetType() Is GetType(DBNull) Then
                Return New Nullable(Of Integer)()
            Else
                Return New Nullable(Of Integer)(CInt(returnValue))
            End If
        End Function

        ''' <summary>
        ''' Counts the rows of one user that have one Status value.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function CountContentsByUserIDUsingStatus(UserID As Nullable(Of Long), Status As Nullable(Of Boolean)) As Nullable(Of Integer)
            Dim command As SqlCommand = Me.CommandCollection(10)
            If UserID.HasValue Then
                command.Parameters(0).Value = UserID.Value
            Else
                command.Parameters(0).Value = DBNull.Value
            End If
            If Status.HasValue Then
                command.Parameters(1).Value = Status.Value
            Else
                command.Parameters(1).Value = DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            If returnValue Is Nothing OrElse returnValue.GetType() Is GetType(DBNull) Then
                Return New Nullable(Of Integer)()
            Else
                Return New Nullable(Of Integer)(CInt(returnValue))
            End If
        End Function

        ''' <summary>
        ''' Inserts one row through slot 33 and returns the new ContentID read back by
        ''' SCOPE_IDENTITY(). The value is a boxed Decimal, so a caller must convert it, for example
        ''' with CLng, before using it as a Long key.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Insert, False)>
        Public Overridable Function RegisterNewContent(ContentCategoryID As Nullable(Of Long), Title As String, Detail As String, CreationDate As Nullable(Of DateTime), PublishDate As Nullable(Of DateTime), ArchiveDate As Nullable(Of DateTime), CustomOrder As Nullable(Of Short), VisitCounter As Nullable(Of Long), UserID As Nullable(Of Long), Archived As Nullable(Of Boolean), Status As Nullable(Of Boolean)) As Object
            Dim command As SqlCommand = Me.CommandCollection(33)
            If ContentCategoryID.HasValue Then
                command.Parameters(0).Value = ContentCategoryID.Value
            Else
                command.Parameters(0).Value = DBNull.Value
            End If
            If Title Is Nothing Then
                command.Parameters(1).Value = DBNull.Value
            Else
                command.Parameters(1).Value = Title
            End If
            If Detail Is Nothing Then
                command.Parameters(2).Value = DBNull.Value
            Else
                command.Parameters(2).Value = Detail
            End If
            If CreationDate.HasValue Then
                command.Parameters(3).Value = CreationDate.Value
            Else
                command.Parameters(3).Value = DBNull.Value
            End If
            If PublishDate.HasValue Then
                command.Parameters(4).Value = PublishDate.Value
            Else
                command.Parameters(4).Value = DBNull.Value
            End If
            If ArchiveDate.HasValue Then
                command.Parameters(5).Value = ArchiveDate.Value
            Else
                command.Parameters(5).Value = DBNull.Value
            End If
            If CustomOrder.HasValue Then
                command.Parameters(6).Value = CustomOrder.Value
            Else
                command.Parameters(6).Value = DBNull.Value
            End If
            If VisitCounter.HasValue Then
                command.Parameters(7).Value = VisitCounter.Value
            Else
                command.Parameters(7).Value = DBNull.Value
            End If
            If UserID.HasValue Then
                command.Parameters(8).Value = UserID.Value
            Else
                command.Parameters(8).Value = DBNull.Value
            End If
            If Archived.HasValue Then
                command.Parameters(9).Value = Archived.Value
            Else
                command.Parameters(9).Value = DBNull.Value
            End If
            If Status.HasValue Then
                command.Parameters(10).Value = Status.Value
            Else
                command.Parameters(10).Value = DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                ' ExecuteScalar is used even though the batch starts with an INSERT, because the
                ' wanted value is the single cell of the SELECT that follows it.
                returnValue = command.ExecuteScalar()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            ' SCOPE_IDENTITY() gives DBNull when no identity value was produced in this scope.
            ' That DBNull is turned into Nothing, so a caller checks for one empty value instead
            ' of two.
            If returnValue Is Nothing OrElse returnValue.GetType() Is GetType(DBNull) Then
                Return Nothing
            Else
                Return returnValue
            End If
        End Function

        ''' <summary>
        ''' Deletes the rows with one ContentID through slot 34. The result equals what Delete
        ''' returns, but this command is a separate object from the adapter's DeleteCommand.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Delete, False)>
        Public Overridable Function RemoveContentByContentID(Original_ContentID As Long) As Integer
            Dim command As SqlCommand = Me.CommandCollection(34)
            command.Parameters(0).Value = Original_ContentID
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            ' The count is kept in a local and returned after the Finally block, so the connection
            ' is closed before the caller sees the result.
            Return returnValue
        End Function

        ''' <summary>
        ''' Deletes every row of one category and returns how many were removed. An empty category
        ''' argument deletes nothing.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Delete, False)>
        Public Overridable Function RemoveContentsByContentCategoryID(ContentCategoryID As Nullable(Of Long)) As Integer
            Dim command As SqlCommand = Me.CommandCollection(35)
            If ContentCategoryID.HasValue Then
                command.Parameters(0).Value = ContentCategoryID.Value
            Else
                command.Parameters(0).Value = DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Deletes all contents under every service with the given title and returns the number
        ''' removed. A title shared by two services empties both.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Delete, False)>
        Public Overridable Function RemoveContentsByContentServiceTitle(Title As String) As Integer
            Dim command As SqlCommand = Me.CommandCollection(36)
            If Title Is Nothing Then
                command.Parameters(0).Value = DBNull.Value
            Else
                command.Parameters(0).Value = Title
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Deletes every row owned by one user and returns the number removed.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Delete, False)>
        Public Overridable Function RemoveContentsByContentUserID(UserID As Nullable(Of Long)) As Integer
            Dim command As SqlCommand = Me.CommandCollection(37)
            If UserID.HasValue Then
                command.Parameters(0).Value = UserID.Value
            Else
                command.Parameters(0).Value = DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Deletes every row whose Title equals the argument, in any category. With three rows of
        ''' the same title in different categories, all three are removed.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Delete, False)>
        Public Overridable Function RemoveContentsByTitle(Title As String) As Integer
            Dim command As SqlCommand = Me.CommandCollection(38)
            If Title Is Nothing Then
                command.Parameters(0).Value = DBNull.Value
            Else
                command.Parameters(0).Value = Title
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Sets Archived on one row and returns the affected count. An empty Archived argument
        ''' writes NULL to the column.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Update, False)>
        Public Overridable Function ReviseArchive(Archived As Nullable(Of Boolean), Original_ContentID As Long) As Integer
            Dim command As SqlCommand = Me.CommandCollection(39)
            If Archived.HasValue Then
                command.Parameters(0).Value = Archived.Value
            Else
                command.Parameters(0).Value = DBNull.Value
            End If
            command.Parameters(1).Value = Original_ContentID
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Performs the same full-row overwrite as the twelve-argument Update, but through slot 40
        ''' instead of the adapter's UpdateCommand. Every empty argument writes NULL.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Update, False)>
        Public Overridable Function ReviseContent(ContentCategoryID As Nullable(Of Long), Title As String, Detail As String, CreationDate As Nullable(Of DateTime), PublishDate As Nullable(Of DateTime), ArchiveDate As Nullable(Of DateTime), CustomOrder As Nullable(Of Short), VisitCounter As Nullable(Of Long), UserID As Nullable(Of Long), Archived As Nullable(Of Boolean), Status As Nullable(Of Boolean), Original_ContentID As Long) As Integer
            Dim command As SqlCommand = Me.CommandCollection(40)
            If ContentCategoryID.HasValue Then
                command.Parameters(0).Value = ContentCategoryID.Value
            Else
                command.Parameters(0).Value = DBNull.Value
            End If
            If Title Is Nothing Then
                command.Parameters(1).Value = DBNull.Value
            Else
                command.Parameters(1).Value = Title
            End If
            If Detail Is Nothing Then
                command.Parameters(2).Value = DBNull.Value
            Else
                command.Parameters(2).Value = Detail
            End If
            If CreationDate.HasValue Then
                command.Parameters(3).Value = CreationDate.Value
            Else
                command.Parameters(3).Value = DBNull.Value
            End If
            If PublishDate.HasValue Then
                command.Parameters(4).Value = PublishDate.Value
            Else
                command.Parameters(4).Value = DBNull.Value
            End If
            If ArchiveDate.HasValue Then
                command.Parameters(5).Value = ArchiveDate.Value
            Else
                command.Parameters(5).Value = DBNull.Value
            End If
            If CustomOrder.HasValue Then
                command.Parameters(6).Value = CustomOrder.Value
            Else
                command.Parameters(6).Value = DBNull.Value
            End If
            If VisitCounter.HasValue Then
                command.Parameters(7).Value = VisitCounter.Value
            Else
                command.Parameters(7).Value = DBNull.Value
            End If
            If UserID.HasValue Then
                command.Parameters(8).Value = UserID.Value
            Else
                command.Parameters(8).Value = DBNull.Value
            End If
            If Archived.HasValue Then
                command.Parameters(9).Value = Archived.Value
            Else
                command.Parameters(9).Value = DBNull.Value
            End If
            If Status.HasValue Then
                command.Parameters(10).Value = Status.Value
            Else
                command.Parameters(10).Value = DBNull.Value
            End If
            command.Parameters(11).Value = Original_ContentID
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Writes one title into every content row of one category and returns how many rows
        ''' changed, so a category of six rows returns 6.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Update, False)>
        Public Overridable Function ReviseContentCategoryByContentCategoryID(Title As String, ContentCategoryID As Nullable(Of Long)) As Integer
            Dim command As SqlCommand = Me.CommandCollection(41)
            If Title Is Nothing Then
                command.Parameters(0).Value = DBNull.Value
            Else
                command.Parameters(0).Value = Title
            End If
            If ContentCategoryID.HasValue Then
                command.Parameters(1).Value = ContentCategoryID.Value
            Else
                command.Parameters(1).Value = DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Sets Status on one row and returns the affected count, which is 0 when no row has
        ''' Original_ContentID.
        ''' </summary>
        <DebuggerNonUserCode(), GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), HelpKeyword("vs.data.TableAdapter"), DataObjectMethod(DataObjectMethodType.Update, False)>
        Public Overridable Function ReviseContentStatus(Status As Nullable(Of Boolean), Original_ContentID As Long) As Integer
            Dim command As SqlCommand = Me.CommandCollection(42)
            If Status.HasValue Then
                command.Parameters(0).Value = Status.Value
            Else
                command.Parameters(0).Value = DBNull.Value
            End If
            command.Parameters(1).Value = Original_ContentID
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

    End Class

End Namespace
